' Models a clearance order as two typed tables in one dataset: NalogCarinjenje holds one row per
' order keyed by NalogID, and NalogCarinjenjeStavka holds its items keyed by the pair NalogID plus
' RedniBroj. The dataset constructor creates and registers both tables, and each table constructor
' builds its columns, primary key and non-null rules in InitClass. Each typed row caches its table
' so its properties read and write cells by DataColumn. An item belongs to an order only by
' carrying the same NalogID string, since no DataRelation is declared. Rows come from the
' New...Row method, are filled, then go to the matching Add...Row method.
Option Strict Off
Option Explicit On

'''<summary>
'''A clearance order (NalogCarinjenje) with its items (NalogCarinjenjeStavka).
'''</summary>
Partial Public Class DSNalogCarinjenje
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Both table fields are set once in InitClass and are the same objects held in Tables, so the
    ''' typed properties and Tables lookups reach identical data.
    ''' </summary>
    Private tableNalogCarinjenje As NalogCarinjenjeDataTable

    Private tableNalogCarinjenjeStavka As NalogCarinjenjeStavkaDataTable

    ''' <summary>
    ''' InitClass runs between the DataSet's BeginInit and EndInit, so both tables and their
    ''' constraints are set up while the dataset is marked as initialising.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property NalogCarinjenje() As NalogCarinjenjeDataTable
        Get
            Return Me.tableNalogCarinjenje
        End Get
    End Property

    Public ReadOnly Property NalogCarinjenjeStavka() As NalogCarinjenjeStavkaDataTable
        Get
            Return Me.tableNalogCarinjenjeStavka
        End Get
    End Property

    ''' <summary>
    ''' The order table is added first and the item table second, so Tables(0) is NalogCarinjenje
    ''' and Tables(1) is NalogCarinjenjeStavka; code that indexes Tables by position depends on this
    ''' order.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DSNalogCarinjenje"
        Me.tableNalogCarinjenje = New NalogCarinjenjeDataTable()
        MyBase.Tables.Add(Me.tableNalogCarinjenje)
        Me.tableNalogCarinjenjeStavka = New NalogCarinjenjeStavkaDataTable()
        MyBase.Tables.Add(Me.tableNalogCarinjenjeStavka)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NalogCarinjenjeDataTable
        Inherits Global.System.Data.TypedTableBase(Of NalogCarinjenjeRow)

        ''' <summary>
        ''' Column handles are kept as fields so the row properties can index cells by the
        ''' DataColumn object instead of looking each column up by name on every access.
        ''' </summary>
        Private columnNalogID As Global.System.Data.DataColumn

        Private columnDatumNaloga As Global.System.Data.DataColumn

        Private columnVrstaNalogaID As Global.System.Data.DataColumn

        Private columnKomitentPIB As Global.System.Data.DataColumn

        Private columnKomitentNaziv As Global.System.Data.DataColumn

        Private columnCarinskaIspostava As Global.System.Data.DataColumn

        Private columnOpis As Global.System.Data.DataColumn

        Private columnNapomena As Global.System.Data.DataColumn

        Private columnBrojJCI As Global.System.Data.DataColumn

        ''' <summary>
        ''' The constructor runs InitClass, so every column field is set once construction returns,
        ''' including for tables made through CreateInstance during Clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "NalogCarinjenje"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NalogIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNalogID
            End Get
        End Property

        Public ReadOnly Property DatumNalogaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumNaloga
            End Get
        End Property

        Public ReadOnly Property VrstaNalogaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaNalogaID
            End Get
        End Property

        ''' <summary>
        ''' The column properties return the DataColumn objects themselves, so a caller can test a
        ''' cell with row.IsNull(table.KomitentPIBColumn) before reading the typed property, which
        ''' throws when the cell holds DBNull.
        ''' </summary>
        Public ReadOnly Property KomitentPIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomitentPIB
            End Get
        End Property

        Public ReadOnly Property KomitentNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomitentNaziv
            End Get
        End Property

        Public ReadOnly Property CarinskaIspostavaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarinskaIspostava
            End Get
        End Property

        Public ReadOnly Property OpisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpis
            End Get
        End Property

        Public ReadOnly Property NapomenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNapomena
            End Get
        End Property

        Public ReadOnly Property BrojJCIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojJCI
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position, so rows marked Deleted but not yet accepted still count, and
        ''' an index outside 0 to Count-1 throws IndexOutOfRangeException. The cast holds for rows
        ''' built through this table's NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As NalogCarinjenjeRow
            Get
                Return CType(Me.Rows(index),NalogCarinjenjeRow)
            End Get
        End Property

        ''' <summary>
        ''' Rows.Add checks the row on entry while the dataset enforces constraints. A second row
        ''' with NalogID "N1" raises ConstraintException, and a row whose NalogID, DatumNaloga or
        ''' VrstaNalogaID is still DBNull raises NoNullAllowedException. A row that already belongs
        ''' to a table raises ArgumentException.
        ''' </summary>
        Public Overloads Sub AddNalogCarinjenjeRow(ByVal row As NalogCarinjenjeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Returns a detached row whose cells all start as DBNull, because no column is given a
        ''' default value. Key and null rules are not checked until the row is passed to
        ''' AddNalogCarinjenjeRow.
        ''' </summary>
        Public Function NewNalogCarinjenjeRow() As NalogCarinjenjeRow
            Return CType(Me.NewRow,NalogCarinjenjeRow)
        End Function

        ''' <summary>
        ''' Clone calls this, so the copy runs the constructor above and rebuilds the same columns,
        ''' primary key and null rules.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NalogCarinjenjeDataTable()
        End Function

        Private Sub InitClass()
            ' Passing Nothing as the expression makes each column a plain stored value rather than
            ' a computed one. MappingType.Element writes the column as an XML element when the
            ' dataset is serialised.
            Me.columnNalogID = New Global.System.Data.DataColumn("NalogID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNalogID)
            Me.columnDatumNaloga = New Global.System.Data.DataColumn("DatumNaloga", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumNaloga)
            Me.columnVrstaNalogaID = New Global.System.Data.DataColumn("VrstaNalogaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaNalogaID)
            Me.columnKomitentPIB = New Global.System.Data.DataColumn("KomitentPIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomitentPIB)
            Me.columnKomitentNaziv = New Global.System.Data.DataColumn("KomitentNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomitentNaziv)
            Me.columnCarinskaIspostava = New Global.System.Data.DataColumn("CarinskaIspostava", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarinskaIspostava)
            Me.columnOpis = New Global.System.Data.DataColumn("Opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpis)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnBrojJCI = New Global.System.Data.DataColumn("BrojJCI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojJCI)
            ' The final True makes this unique constraint the table's primary key, so PrimaryKey
            ' becomes NalogID alone and Rows.Find("N1") can look an order up. Adding a second "N1"
            ' order fails with ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSNalogCarinjenjeKey1", New Global.System.Data.DataColumn() {Me.columnNalogID}, true))
            ' These three columns reject DBNull and the other six stay optional. That split is why
            ' only the six optional row getters wrap their cast in Try/Catch.
            Me.columnNalogID.AllowDBNull = false
            Me.columnDatumNaloga.AllowDBNull = false
            Me.columnVrstaNalogaID.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NalogCarinjenjeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NalogCarinjenjeRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NalogCarinjenjeStavkaDataTable
        Inherits Global.System.Data.TypedTableBase(Of NalogCarinjenjeStavkaRow)

        ''' <summary>
        ''' In the item table NalogID repeats the order's key value. The schema does not check that
        ''' an order row with that NalogID exists.
        ''' </summary>
        Private columnNalogID As Global.System.Data.DataColumn

        Private columnRedniBroj As Global.System.Data.DataColumn

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnNazivRobe As Global.System.Data.DataColumn

        Private columnKolicina As Global.System.Data.DataColumn

        Private columnJM As Global.System.Data.DataColumn

        Private columnBrutoMasa As Global.System.Data.DataColumn

        Private columnNetoMasa As Global.System.Data.DataColumn

        Private columnVrednost As Global.System.Data.DataColumn

        Private columnValuta As Global.System.Data.DataColumn

        Private columnZemljaPorekla As Global.System.Data.DataColumn

        ''' <summary>
        ''' Built the same way as the order table: columns, then the composite key, then the null
        ''' rules, all between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "NalogCarinjenjeStavka"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NalogIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNalogID
            End Get
        End Property

        Public ReadOnly Property RedniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedniBroj
            End Get
        End Property

        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property

        Public ReadOnly Property NazivRobeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivRobe
            End Get
        End Property

        Public ReadOnly Property KolicinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKolicina
            End Get
        End Property

        Public ReadOnly Property JMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJM
            End Get
        End Property

        Public ReadOnly Property BrutoMasaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrutoMasa
            End Get
        End Property

        Public ReadOnly Property NetoMasaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetoMasa
            End Get
        End Property

        Public ReadOnly Property VrednostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrednost
            End Get
        End Property

        Public ReadOnly Property ValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property

        Public ReadOnly Property ZemljaPoreklaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZemljaPorekla
            End Get
        End Property

        ''' <summary>
        ''' Same positional lookup as the order table's Item. For example, index 0 gives whichever
        ''' item row was added first, not the one with RedniBroj 1.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As NalogCarinjenjeStavkaRow
            Get
                Return CType(Me.Rows(index),NalogCarinjenjeStavkaRow)
            End Get
        End Property

        ''' <summary>
        ''' The composite key is checked on Add. Items ("N1", 1) and ("N1", 2) both fit, a second
        ''' ("N1", 1) raises ConstraintException, and ("N2", 1) fits because the pair differs.
        ''' NalogID or RedniBroj left as DBNull raises NoNullAllowedException.
        ''' </summary>
        Public Overloads Sub AddNalogCarinjenjeStavkaRow(ByVal row As NalogCarinjenjeStavkaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The new row is detached and all DBNull; NalogID and RedniBroj must be assigned before
        ''' AddNalogCarinjenjeStavkaRow accepts it.
        ''' </summary>
        Public Function NewNalogCarinjenjeStavkaRow() As NalogCarinjenjeStavkaRow
            Return CType(Me.NewRow,NalogCarinjenjeStavkaRow)
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NalogCarinjenjeStavkaDataTable()
        End Function

        Private Sub InitClass()
            Me.columnNalogID = New Global.System.Data.DataColumn("NalogID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNalogID)
            Me.columnRedniBroj = New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedniBroj)
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnNazivRobe = New Global.System.Data.DataColumn("NazivRobe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivRobe)
            ' Kolicina, BrutoMasa, NetoMasa and Vrednost are Decimal columns, so a value set
            ' through the untyped row indexer must convert to Decimal. Sums stay exact in base
            ' ten; for example, 0.1 plus 0.2 stored here totals exactly 0.3.
            Me.columnKolicina = New Global.System.Data.DataColumn("Kolicina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKolicina)
            Me.columnJM = New Global.System.Data.DataColumn("JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJM)
            Me.columnBrutoMasa = New Global.System.Data.DataColumn("BrutoMasa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrutoMasa)
            Me.columnNetoMasa = New Global.System.Data.DataColumn("NetoMasa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetoMasa)
            Me.columnVrednost = New Global.System.Data.DataColumn("Vrednost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrednost)
            Me.columnValuta = New Global.System.Data.DataColumn("Valuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta)
            Me.columnZemljaPorekla = New Global.System.Data.DataColumn("ZemljaPorekla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZemljaPorekla)
            ' The primary key spans both columns, so neither NalogID nor RedniBroj has to be
            ' unique alone. Rows.Find then takes both values in key order, for example New
            ' Object() {"N1", 2}.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSNalogCarinjenjeKey2", New Global.System.Data.DataColumn() {Me.columnNalogID, Me.columnRedniBroj}, true))
            ' Only the two key columns are required here; every other item column may stay DBNull.
            Me.columnNalogID.AllowDBNull = false
            Me.columnRedniBroj.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NalogCarinjenjeStavkaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NalogCarinjenjeStavkaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NalogCarinjenjeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Caches the typed table so each property avoids casting Me.Table on every access.
        ''' </summary>
        Private tableNalogCarinjenje As NalogCarinjenjeDataTable

        ''' <summary>
        ''' Me.Table is available once MyBase.New(rb) returns, which is why the cast comes after it.
        ''' The builder comes from this table's NewRowFromBuilder, so the cast matches.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNalogCarinjenje = CType(Me.Table,NalogCarinjenjeDataTable)
        End Sub

        ''' <summary>
        ''' No Try/Catch here because the column rejects DBNull once the row is in the table. A
        ''' fresh detached row still holds DBNull, and reading it then throws a plain
        ''' InvalidCastException rather than StrongTypingException.
        ''' </summary>
        Public Property NalogID() As String
            Get
                Return CType(Me(Me.tableNalogCarinjenje.NalogIDColumn),String)
            End Get
            Set
                Me(Me.tableNalogCarinjenje.NalogIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type with no DBNull form, so reading DatumNaloga on a row that was never
        ''' given a date throws instead of returning a default.
        ''' </summary>
        Public Property DatumNaloga() As Date
            Get
                Return CType(Me(Me.tableNalogCarinjenje.DatumNalogaColumn),Date)
            End Get
            Set
                Me(Me.tableNalogCarinjenje.DatumNalogaColumn) = value
            End Set
        End Property

        Public Property VrstaNalogaID() As Integer
            Get
                Return CType(Me(Me.tableNalogCarinjenje.VrstaNalogaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNalogCarinjenje.VrstaNalogaIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For this optional column, the InvalidCastException from casting DBNull becomes a
        ''' StrongTypingException that names the column and table. A row loaded without KomitentPIB
        ''' therefore throws on read, so check IsNull(KomitentPIBColumn) first.
        ''' </summary>
        Public Property KomitentPIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenje.KomitentPIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KomitentPIB' in table 'NalogCarinjenje' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a String, so clearing the cell back to DBNull means assigning
                ' DBNull.Value through the row indexer with KomitentPIBColumn.
                Me(Me.tableNalogCarinjenje.KomitentPIBColumn) = value
            End Set
        End Property

        Public Property KomitentNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenje.KomitentNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KomitentNaziv' in table 'NalogCarinjenje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenje.KomitentNazivColumn) = value
            End Set
        End Property

        Public Property CarinskaIspostava() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenje.CarinskaIspostavaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CarinskaIspostava' in table 'NalogCarinjenje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenje.CarinskaIspostavaColumn) = value
            End Set
        End Property

        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenje.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'NalogCarinjenje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenje.OpisColumn) = value
            End Set
        End Property

        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenje.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'NalogCarinjenje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenje.NapomenaColumn) = value
            End Set
        End Property

        Public Property BrojJCI() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenje.BrojJCIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojJCI' in table 'NalogCarinjenje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenje.BrojJCIColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NalogCarinjenjeStavkaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Caches the item table, mirroring the order row's field.
        ''' </summary>
        Private tableNalogCarinjenjeStavka As NalogCarinjenjeStavkaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds because this constructor receives a builder from this table's
            ' NewRowFromBuilder.
            Me.tableNalogCarinjenjeStavka = CType(Me.Table,NalogCarinjenjeStavkaDataTable)
        End Sub

        ''' <summary>
        ''' Changing NalogID on an item already in the table re-checks the composite key at once.
        ''' Moving item ("N1", 2) to "N2" fails with ConstraintException if "N2" already has an item
        ''' numbered 2.
        ''' </summary>
        Public Property NalogID() As String
            Get
                Return CType(Me(Me.tableNalogCarinjenjeStavka.NalogIDColumn),String)
            End Get
            Set
                Me(Me.tableNalogCarinjenjeStavka.NalogIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RedniBroj is not auto-incremented, so callers assign it. Reusing a number within one
        ''' NalogID is rejected by the composite key.
        ''' </summary>
        Public Property RedniBroj() As Integer
            Get
                Return CType(Me(Me.tableNalogCarinjenjeStavka.RedniBrojColumn),Integer)
            End Get
            Set
                Me(Me.tableNalogCarinjenjeStavka.RedniBrojColumn) = value
            End Set
        End Property

        Public Property TarifnaOznaka() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenjeStavka.TarifnaOznakaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TarifnaOznaka' in table 'NalogCarinjenjeStavka' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenjeStavka.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property NazivRobe() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenjeStavka.NazivRobeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivRobe' in table 'NalogCarinjenjeStavka' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenjeStavka.NazivRobeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal is a value type, so the getter cannot report DBNull by returning a value. It
        ''' throws StrongTypingException instead of returning 0 for an empty quantity.
        ''' </summary>
        Public Property Kolicina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenjeStavka.KolicinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kolicina' in table 'NalogCarinjenjeStavka' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenjeStavka.KolicinaColumn) = value
            End Set
        End Property

        Public Property JM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenjeStavka.JMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JM' in table 'NalogCarinjenjeStavka' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenjeStavka.JMColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The schema relates none of the Decimal columns to each other; BrutoMasa and NetoMasa are
        ''' each read and written independently.
        ''' </summary>
        Public Property BrutoMasa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenjeStavka.BrutoMasaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrutoMasa' in table 'NalogCarinjenjeStavka' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenjeStavka.BrutoMasaColumn) = value
            End Set
        End Property

        Public Property NetoMasa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenjeStavka.NetoMasaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetoMasa' in table 'NalogCarinjenjeStavka' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenjeStavka.NetoMasaColumn) = value
            End Set
        End Property

        Public Property Vrednost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenjeStavka.VrednostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrednost' in table 'NalogCarinjenjeStavka' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenjeStavka.VrednostColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Valuta is a separate String column from Vrednost, so an amount and its currency are set
        ''' by two separate assignments and either may be DBNull alone.
        ''' </summary>
        Public Property Valuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenjeStavka.ValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valuta' in table 'NalogCarinjenjeStavka' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenjeStavka.ValutaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' As with the other optional columns, the typed setter takes a String. Resetting
        ''' ZemljaPorekla to DBNull goes through the row indexer with ZemljaPoreklaColumn and
        ''' DBNull.Value.
        ''' </summary>
        Public Property ZemljaPorekla() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogCarinjenjeStavka.ZemljaPoreklaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZemljaPorekla' in table 'NalogCarinjenjeStavka' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogCarinjenjeStavka.ZemljaPoreklaColumn) = value
            End Set
        End Property

    End Class

End Class
