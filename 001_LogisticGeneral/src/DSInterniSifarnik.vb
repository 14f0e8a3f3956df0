''' <summary>
''' The internal code list of goods.
''' </summary>
Partial Public Class DSInterniSifarnik
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The only table of this DataSet. It is created once in the constructor and returned by the
    ''' InterniSifarnik property, so all callers work on this one instance.
    ''' </summary>
    Private tableInterniSifarnik As InterniSifarnikDataTable

    ''' <summary>
    ''' Creates the table with its five columns immediately and registers it in Tables under the
    ''' name "InterniSifarnik".
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSInterniSifarnik"
        Me.tableInterniSifarnik = New InterniSifarnikDataTable()
        MyBase.Tables.Add(Me.tableInterniSifarnik)
    End Sub

    Public ReadOnly Property InterniSifarnik() As InterniSifarnikDataTable
        Get
            Return Me.tableInterniSifarnik
        End Get
    End Property

    Partial Public Class InterniSifarnikDataTable
        Inherits Global.System.Data.TypedTableBase(Of InterniSifarnikRow)

        Private columnISID As Global.System.Data.DataColumn
        Private columnTarifnaOznaka As Global.System.Data.DataColumn
        Private columnNaimenovanje As Global.System.Data.DataColumn
        Private columnTrgNaziv As Global.System.Data.DataColumn
        Private columnGrupa As Global.System.Data.DataColumn

        ''' <summary>
        ''' Columns are added in this order, so their ordinals run from 0 for ISID to 4 for Grupa.
        ''' Fill matches by column name. No key or constraint is defined, so duplicate ISID values
        ''' are accepted.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "InterniSifarnik"
            ' ISID is the only Integer column. The other four hold their values as text.
            Me.columnISID = New Global.System.Data.DataColumn("ISID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISID)
            ' Because TarifnaOznaka is a String, a value keeps its leading zeros and separators
            ' exactly as stored. For example, "0101" stays "0101" rather than becoming 101.
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnNaimenovanje = New Global.System.Data.DataColumn("Naimenovanje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaimenovanje)
            Me.columnTrgNaziv = New Global.System.Data.DataColumn("TrgNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrgNaziv)
            Me.columnGrupa = New Global.System.Data.DataColumn("Grupa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupa)
        End Sub

        ''' <summary>
        ''' Hands out the DataColumn that ISID reads and writes through, for use in sorts, filters
        ''' or direct indexing.
        ''' </summary>
        Public ReadOnly Property ISIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISID
            End Get
        End Property

        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property

        Public ReadOnly Property NaimenovanjeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaimenovanje
            End Get
        End Property

        Public ReadOnly Property TrgNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrgNaziv
            End Get
        End Property

        Public ReadOnly Property GrupaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupa
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that are still waiting for AcceptChanges, so the
        ''' value can be larger than the visible row count.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast is valid for every row because NewRowFromBuilder creates only
        ''' InterniSifarnikRow objects. An index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As InterniSifarnikRow
            Get
                Return CType(Me.Rows(index),InterniSifarnikRow)
            End Get
        End Property

        ''' <summary>
        ''' Lets Clone and Copy return an InterniSifarnikDataTable, so code that casts a copy to the
        ''' typed table still works.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InterniSifarnikDataTable()
        End Function

        ''' <summary>
        ''' Every row the table makes, including rows added by Fill, is built here as an
        ''' InterniSifarnikRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InterniSifarnikRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base DataTable the row type it uses for the arrays it creates, such as the
        ''' result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InterniSifarnikRow)
        End Function
    End Class

    Partial Public Class InterniSifarnikRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Caches the owner table, typed, so the accessors can reach their columns without casting
        ''' Me.Table each time.
        ''' </summary>
        Private tableInterniSifarnik As InterniSifarnikDataTable

        ''' <summary>
        ''' Only the table constructs rows, so Me.Table is already an InterniSifarnikDataTable when
        ''' the cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInterniSifarnik = CType(Me.Table,InterniSifarnikDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value fails the Integer cast and is rethrown as StrongTypingException with the
        ''' original exception inside. Test IsNull(ISIDColumn) first when the value may be missing.
        ''' </summary>
        Public Property ISID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInterniSifarnik.ISIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISID' in table 'InterniSifarnik' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes go through the DataRow indexer, so the row's RowState changes and the
                ' table's column change events fire.
                Me(Me.tableInterniSifarnik.ISIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The string getters use the same pattern: a column still at DBNull, as in a new row,
        ''' throws StrongTypingException instead of returning Nothing.
        ''' </summary>
        Public Property TarifnaOznaka() As String
            Get
                Try
                    Return CType(Me(Me.tableInterniSifarnik.TarifnaOznakaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TarifnaOznaka' in table 'InterniSifarnik' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterniSifarnik.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property Naimenovanje() As String
            Get
                Try
                    Return CType(Me(Me.tableInterniSifarnik.NaimenovanjeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naimenovanje' in table 'InterniSifarnik' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterniSifarnik.NaimenovanjeColumn) = value
            End Set
        End Property

        Public Property TrgNaziv() As String
            Get
                Try
                    Return CType(Me(Me.tableInterniSifarnik.TrgNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrgNaziv' in table 'InterniSifarnik' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterniSifarnik.TrgNazivColumn) = value
            End Set
        End Property

        Public Property Grupa() As String
            Get
                Try
                    Return CType(Me(Me.tableInterniSifarnik.GrupaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupa' in table 'InterniSifarnik' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInterniSifarnik.GrupaColumn) = value
            End Set
        End Property

    End Class

End Class
