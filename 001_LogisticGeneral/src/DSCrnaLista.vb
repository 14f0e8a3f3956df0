''' <summary>
''' The black list of clients, keyed by PIB.
''' </summary>
Partial Public Class DSCrnaLista
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Created once in the constructor and returned unchanged by CrnaLista, so the property and
    ''' Tables(0) are the same table.
    ''' </summary>
    Private tableCrnaLista As CrnaListaDataTable

    ''' <summary>
    ''' Builds the table directly, without BeginInit or EndInit, so all four columns exist when New
    ''' returns and rows can be added before any fill.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSCrnaLista"
        Me.tableCrnaLista = New CrnaListaDataTable()
        MyBase.Tables.Add(Me.tableCrnaLista)
    End Sub

    Public ReadOnly Property CrnaLista() As CrnaListaDataTable
        Get
            Return Me.tableCrnaLista
        End Get
    End Property

    Partial Public Class CrnaListaDataTable
        Inherits Global.System.Data.TypedTableBase(Of CrnaListaRow)

        ''' <summary>
        ''' Kept as fields so that the row properties reach their columns by reference, without a
        ''' lookup by name on each access.
        ''' </summary>
        Private columnPIB As Global.System.Data.DataColumn
        Private columnNaziv As Global.System.Data.DataColumn
        Private columnNapomena As Global.System.Data.DataColumn
        Private columnStatus As Global.System.Data.DataColumn

        ''' <summary>
        ''' The columns are added in the order PIB, Naziv, Napomena, Status (ordinals 0 to 3), which
        ''' is the order ItemArray uses and the order a value array passed to Rows.Add must follow.
        ''' Each column allows DBNull by default, so a new row holds DBNull in all four.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "CrnaLista"
            Me.columnPIB = New Global.System.Data.DataColumn("PIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIB)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            ' Status is the only non-string column; reading it throws in the same way as the
            ' string columns when it holds DBNull.
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
        End Sub

        Public ReadOnly Property PIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIB
            End Get
        End Property

        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property

        Public ReadOnly Property NapomenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNapomena
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        ''' <summary>
        ''' Equals Rows.Count, which counts rows in every state; deleted rows stay in the count
        ''' until AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 throws IndexOutOfRangeException from Rows; with 3 rows,
        ''' Item(3) throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As CrnaListaRow
            Get
                Return CType(Me.Rows(index),CrnaListaRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CrnaListaDataTable()
        End Function

        ''' <summary>
        ''' Makes every row this table creates a CrnaListaRow, which is what lets Item cast without
        ''' checking.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CrnaListaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CrnaListaRow)
        End Function
    End Class

    Partial Public Class CrnaListaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached from Me.Table in the constructor so that each property reaches its column object
        ''' through the typed table.
        ''' </summary>
        Private tableCrnaLista As CrnaListaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCrnaLista = CType(Me.Table,CrnaListaDataTable)
        End Sub

        ''' <summary>
        ''' Each getter casts the stored value. The column holds only strings or DBNull, and DBNull
        ''' is the one value the cast rejects, so the InvalidCastException is rethrown as a
        ''' StrongTypingException that names the column.
        ''' </summary>
        Public Property PIB() As String
            Get
                Try
                    Return CType(Me(Me.tableCrnaLista.PIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIB' in table 'CrnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the row indexer, which raises the table's column change events
                ' and turns an Unchanged row into Modified.
                Me(Me.tableCrnaLista.PIBColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Try
                    Return CType(Me(Me.tableCrnaLista.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'CrnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrnaLista.NazivColumn) = value
            End Set
        End Property

        Public Property Napomena() As String
            Get
                Try
                    Return CType(Me(Me.tableCrnaLista.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'CrnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrnaLista.NapomenaColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try
                    ' The column holds only an Integer or DBNull, so the catch below is reached
                    ' only for DBNull.
                    Return CType(Me(Me.tableCrnaLista.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'CrnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCrnaLista.StatusColumn) = value
            End Set
        End Property

    End Class

End Class
