''' <summary>
''' Organisational units.
''' </summary>
Partial Public Class DSOrgJed
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Only the constructor assigns this field, so the OrgJed property returns the same instance on
    ''' every call.
    ''' </summary>
    Private tableOrgJed As OrgJedDataTable

    Public Sub New()
        MyBase.New
        ' The constructor sets up the table directly, with no InitClass step and no
        ' BeginInit/EndInit bracket, so the table is usable as soon as the constructor returns.
        Me.DataSetName = "DSOrgJed"
        Me.tableOrgJed = New OrgJedDataTable()
        MyBase.Tables.Add(Me.tableOrgJed)
    End Sub

    Public ReadOnly Property OrgJed() As OrgJedDataTable
        Get
            Return Me.tableOrgJed
        End Get
    End Property

    Partial Public Class OrgJedDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrgJedRow)

        Private columnOrgJedID As Global.System.Data.DataColumn
        Private columnNaziv As Global.System.Data.DataColumn
        Private columnMesto As Global.System.Data.DataColumn
        Private columnOJNAPID As Global.System.Data.DataColumn
        Private columnIsCurrent As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "OrgJed"
            ' Five of the columns are kept in fields so that the row properties can index by
            ' DataColumn object instead of looking each name up. Verzija, added last at ordinal 5,
            ' has no field, accessor or row property, so it is reached only by name, as in
            ' row("Verzija").
            Me.columnOrgJedID = New Global.System.Data.DataColumn("OrgJedID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgJedID)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnMesto = New Global.System.Data.DataColumn("Mesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesto)
            Me.columnOJNAPID = New Global.System.Data.DataColumn("OJNAPID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOJNAPID)
            ' Like every column here, IsCurrent allows DBNull and has no default, so a row made by
            ' NewRow reads as DBNull until a value is set.
            Me.columnIsCurrent = New Global.System.Data.DataColumn("IsCurrent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCurrent)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Verzija", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Public ReadOnly Property OrgJedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrgJedID
            End Get
        End Property

        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property

        Public ReadOnly Property MestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesto
            End Get
        End Property

        Public ReadOnly Property OJNAPIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOJNAPID
            End Get
        End Property

        Public ReadOnly Property IsCurrentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCurrent
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that are still waiting for
        ''' AcceptChanges. With 3 rows of which 1 is deleted, Count is still 3.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count-1 makes Rows(index) throw IndexOutOfRangeException before
        ''' the cast runs.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As OrgJedRow
            Get
                Return CType(Me.Rows(index),OrgJedRow)
            End Get
        End Property

        ''' <summary>
        ''' Clone and Copy call this, so their result stays an OrgJedDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OrgJedDataTable()
        End Function

        ''' <summary>
        ''' Every row, whether from NewRow or from loading, is built here, which lets the row
        ''' constructor cast its Table safely.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrgJedRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrgJedRow)
        End Function
    End Class

    Partial Public Class OrgJedRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached once per row so the getters do not cast Me.Table on every read. The cast holds
        ''' because rows are only created through NewRowFromBuilder.
        ''' </summary>
        Private tableOrgJed As OrgJedDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrgJed = CType(Me.Table,OrgJedDataTable)
        End Sub

        Public Property OrgJedID() As String
            Get
                Try
                    ' When the column holds DBNull, the VB CType conversion throws
                    ' InvalidCastException, which is rethrown as StrongTypingException with the
                    ' original as InnerException. Other errors from the indexer, such as reading a
                    ' deleted row, are not caught. No unique constraint exists, so several rows
                    ' may share one OrgJedID.
                    Return CType(Me(Me.tableOrgJed.OrgJedIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrgJedID' in table 'OrgJed' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. A row already in the table with state Unchanged moves to Modified.
                Me(Me.tableOrgJed.OrgJedIDColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Try
                    Return CType(Me(Me.tableOrgJed.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'OrgJed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrgJed.NazivColumn) = value
            End Set
        End Property

        Public Property Mesto() As String
            Get
                Try
                    Return CType(Me(Me.tableOrgJed.MestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesto' in table 'OrgJed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrgJed.MestoColumn) = value
            End Set
        End Property

        Public Property OJNAPID() As String
            Get
                Try
                    Return CType(Me(Me.tableOrgJed.OJNAPIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OJNAPID' in table 'OrgJed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrgJed.OJNAPIDColumn) = value
            End Set
        End Property

        Public Property IsCurrent() As Boolean
            Get
                Try
                    ' A stored False comes back as False. Only DBNull ends in
                    ' StrongTypingException, so an unset flag surfaces as an exception, never as
                    ' False.
                    Return CType(Me(Me.tableOrgJed.IsCurrentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCurrent' in table 'OrgJed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrgJed.IsCurrentColumn) = value
            End Set
        End Property

    End Class

End Class
