''' <summary>
''' Users as the view vKorisnik gives them.
''' </summary>
Partial Public Class DSKorisnik
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The only table of this DataSet. It is created once in the constructor and returned by the
    ''' vKorisnik property, so all callers share this instance.
    ''' </summary>
    Private tablevKorisnik As vKorisnikDataTable

    ''' <summary>
    ''' Builds the table with its ten columns right away and registers it in Tables under the name
    ''' "vKorisnik".
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSKorisnik"
        Me.tablevKorisnik = New vKorisnikDataTable()
        MyBase.Tables.Add(Me.tablevKorisnik)
    End Sub

    Public ReadOnly Property vKorisnik() As vKorisnikDataTable
        Get
            Return Me.tablevKorisnik
        End Get
    End Property

    Partial Public Class vKorisnikDataTable
        Inherits Global.System.Data.TypedTableBase(Of vKorisnikRow)

        ''' <summary>
        ''' The column objects are kept so the row accessors index by DataColumn rather than by
        ''' name.
        ''' </summary>
        Private columnKorisnikID As Global.System.Data.DataColumn
        Private columnIme As Global.System.Data.DataColumn
        Private columnPrezime As Global.System.Data.DataColumn
        Private columnKorisnickoIme As Global.System.Data.DataColumn
        Private columnLozinka As Global.System.Data.DataColumn
        Private columnOrgJedID As Global.System.Data.DataColumn
        Private columnUloga As Global.System.Data.DataColumn
        Private columnBrojAgenta As Global.System.Data.DataColumn
        Private columnPristupniKod As Global.System.Data.DataColumn
        Private columnSNSertifikat As Global.System.Data.DataColumn

        ''' <summary>
        ''' Columns are added in this order, giving ordinals 0 for KorisnikID through 9 for
        ''' SNSertifikat. Fill maps result columns to them by name. No primary key or constraint is
        ''' set, so duplicate KorisnikID values are accepted.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "vKorisnik"
            ' KorisnikID is a String column, so IDs are compared as text. For example, "7" and
            ' "07" are different values here.
            Me.columnKorisnikID = New Global.System.Data.DataColumn("KorisnikID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorisnikID)
            Me.columnIme = New Global.System.Data.DataColumn("Ime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIme)
            Me.columnPrezime = New Global.System.Data.DataColumn("Prezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezime)
            Me.columnKorisnickoIme = New Global.System.Data.DataColumn("KorisnickoIme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorisnickoIme)
            Me.columnLozinka = New Global.System.Data.DataColumn("Lozinka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLozinka)
            ' OrgJedID is also a String column, so it matches other values only when the text is
            ' identical.
            Me.columnOrgJedID = New Global.System.Data.DataColumn("OrgJedID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgJedID)
            ' Uloga is the only Integer column in this table.
            Me.columnUloga = New Global.System.Data.DataColumn("Uloga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUloga)
            Me.columnBrojAgenta = New Global.System.Data.DataColumn("BrojAgenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojAgenta)
            Me.columnPristupniKod = New Global.System.Data.DataColumn("PristupniKod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPristupniKod)
            Me.columnSNSertifikat = New Global.System.Data.DataColumn("SNSertifikat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNSertifikat)
        End Sub

        ''' <summary>
        ''' Returns the DataColumn the KorisnikID property reads and writes, for use in sorts,
        ''' filters or direct indexing.
        ''' </summary>
        Public ReadOnly Property KorisnikIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorisnikID
            End Get
        End Property

        Public ReadOnly Property ImeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIme
            End Get
        End Property

        Public ReadOnly Property PrezimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezime
            End Get
        End Property

        Public ReadOnly Property KorisnickoImeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorisnickoIme
            End Get
        End Property

        Public ReadOnly Property LozinkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLozinka
            End Get
        End Property

        Public ReadOnly Property OrgJedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrgJedID
            End Get
        End Property

        Public ReadOnly Property UlogaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUloga
            End Get
        End Property

        Public ReadOnly Property BrojAgentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojAgenta
            End Get
        End Property

        Public ReadOnly Property PristupniKodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPristupniKod
            End Get
        End Property

        Public ReadOnly Property SNSertifikatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNSertifikat
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted until AcceptChanges removes them, so the
        ''' result can exceed the number of rows a default view shows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds for every row because NewRowFromBuilder creates only vKorisnikRow
        ''' objects. An index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As vKorisnikRow
            Get
                Return CType(Me.Rows(index),vKorisnikRow)
            End Get
        End Property

        ''' <summary>
        ''' Clone and Copy call this, so a copy is again a vKorisnikDataTable and casts to the typed
        ''' table keep working.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vKorisnikDataTable()
        End Function

        ''' <summary>
        ''' Every row the table creates, whether through NewRow, Fill or a copy, is built here as a
        ''' vKorisnikRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vKorisnikRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row type to use for the arrays it builds, such as the
        ''' result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vKorisnikRow)
        End Function
    End Class

    Partial Public Class vKorisnikRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Caches the owner table, typed as vKorisnikDataTable, so each accessor reaches its column
        ''' without a cast.
        ''' </summary>
        Private tablevKorisnik As vKorisnikDataTable

        ''' <summary>
        ''' Only the table constructs rows, so Me.Table is already set to a vKorisnikDataTable when
        ''' this cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevKorisnik = CType(Me.Table,vKorisnikDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value fails the String cast and is rethrown as StrongTypingException with the
        ''' original exception inside. Call IsNull(KorisnikIDColumn) first when the value may be
        ''' missing.
        ''' </summary>
        Public Property KorisnikID() As String
            Get
                Try
                    Return CType(Me(Me.tablevKorisnik.KorisnikIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorisnikID' in table 'vKorisnik' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assignment goes through the DataRow indexer, so RowState tracking and the
                ' table's column change events apply.
                Me(Me.tablevKorisnik.KorisnikIDColumn) = value
            End Set
        End Property

        Public Property Ime() As String
            Get
                Try
                    Return CType(Me(Me.tablevKorisnik.ImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ime' in table 'vKorisnik' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevKorisnik.ImeColumn) = value
            End Set
        End Property

        Public Property Prezime() As String
            Get
                Try
                    Return CType(Me(Me.tablevKorisnik.PrezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prezime' in table 'vKorisnik' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevKorisnik.PrezimeColumn) = value
            End Set
        End Property

        Public Property KorisnickoIme() As String
            Get
                Try
                    Return CType(Me(Me.tablevKorisnik.KorisnickoImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorisnickoIme' in table 'vKorisnik' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevKorisnik.KorisnickoImeColumn) = value
            End Set
        End Property

        Public Property Lozinka() As String
            Get
                Try
                    Return CType(Me(Me.tablevKorisnik.LozinkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lozinka' in table 'vKorisnik' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevKorisnik.LozinkaColumn) = value
            End Set
        End Property

        Public Property OrgJedID() As String
            Get
                Try
                    Return CType(Me(Me.tablevKorisnik.OrgJedIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrgJedID' in table 'vKorisnik' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevKorisnik.OrgJedIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a DBNull Uloga fails the Integer cast and throws StrongTypingException rather
        ''' than returning 0. Check IsNull(UlogaColumn) before reading.
        ''' </summary>
        Public Property Uloga() As Integer
            Get
                Try
                    Return CType(Me(Me.tablevKorisnik.UlogaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uloga' in table 'vKorisnik' is DBNull.", e)
                End Try
            End Get
            Set
                ' A value assigned here is converted to Integer by the column. Text that cannot be
                ' converted makes the assignment throw.
                Me(Me.tablevKorisnik.UlogaColumn) = value
            End Set
        End Property

        Public Property BrojAgenta() As String
            Get
                Try
                    Return CType(Me(Me.tablevKorisnik.BrojAgentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojAgenta' in table 'vKorisnik' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevKorisnik.BrojAgentaColumn) = value
            End Set
        End Property

        Public Property PristupniKod() As String
            Get
                Try
                    Return CType(Me(Me.tablevKorisnik.PristupniKodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PristupniKod' in table 'vKorisnik' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevKorisnik.PristupniKodColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like every getter in this row, this one throws StrongTypingException for a column still
        ''' at DBNull, such as in a newly created row that has not been filled.
        ''' </summary>
        Public Property SNSertifikat() As String
            Get
                Try
                    Return CType(Me(Me.tablevKorisnik.SNSertifikatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNSertifikat' in table 'vKorisnik' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevKorisnik.SNSertifikatColumn) = value
            End Set
        End Property

    End Class

End Class
