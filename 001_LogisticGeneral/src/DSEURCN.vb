''' <summary>
''' Typed DataSet of the EURCN document: its header row (EURCN).
''' </summary>
Partial Public Class DSEURCN
    Inherits DataSet

    ''' <summary>
    ''' Holds the one table of this DataSet. The constructor creates it, and the same instance is
    ''' both registered in Tables and returned by the EURCN property, so rows changed through either
    ''' path are the same rows.
    ''' </summary>
    Private tableEURCN As EURCNDataTable

    ''' <summary>
    ''' The table must exist before it can be added. Adding it to MyBase.Tables is what makes it
    ''' part of the DataSet: without that step, Clear, AcceptChanges, GetChanges and XML writing on
    ''' the DataSet would not see its rows. DataSetName becomes the root element name when the set
    ''' is written as XML.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DSEURCN"
        Me.tableEURCN = New EURCNDataTable()
        ' Tables.Add throws DuplicateNameException if a table named "EURCN" is already present, so
        ' this step must run only once per instance. The constructor is the only place shown that
        ' adds it.
        MyBase.Tables.Add(Me.tableEURCN)
    End Sub

    ''' <summary>
    ''' Read-only, and it returns the cached field, so every call yields the same EURCNDataTable
    ''' instance. Callers can change its rows but cannot replace the table.
    ''' </summary>
    Public ReadOnly Property EURCN() As EURCNDataTable
        Get
            Return Me.tableEURCN
        End Get
    End Property

    ''' <summary>
    ''' The EURCN table.
    ''' </summary>
    Partial Public Class EURCNDataTable
        Inherits TypedTableBase(Of EURCNRow)

        ''' <summary>
        ''' Columns are added in a fixed order, and that order sets each column's ordinal counted
        ''' from zero. BrojDokumenta is 0, Datum 8, Izmena 11, RUB0P1 12 and RUB14P7 61, so the
        ''' table has 62 columns. No primary key, unique constraint or default value is set.
        ''' Duplicate BrojDokumenta values are therefore accepted, and every column of a new row
        ''' starts as DBNull. String columns keep the default MaxLength of -1, so no length limit is
        ''' enforced here.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' The DataSet finds the table by this name, as in Tables("EURCN"), and XML output uses
            ' it as the element name for each row. It must stay unique inside the DataSet.
            Me.TableName = "EURCN"
            ' Each name given here must match, character for character, the string used by the
            ' matching property of EURCNRow. Rows look columns up by name, so renaming a column
            ' without updating its property makes that property throw ArgumentException at run
            ' time.
            Me.Columns.Add("BrojDokumenta", GetType(String))
            Me.Columns.Add("BrojOriginalDokumenta", GetType(String))
            Me.Columns.Add("OrgJedID", GetType(String))
            Me.Columns.Add("KorisnikID", GetType(String))
            Me.Columns.Add("Pozicija", GetType(String))
            Me.Columns.Add("Opis", GetType(String))
            ' The Integer, Byte and Date columns convert assigned values to their own type. A
            ' value that cannot be converted makes the assignment throw instead of being stored.
            Me.Columns.Add("VrstaDokumentaID", GetType(Integer))
            Me.Columns.Add("TipDokumenta", GetType(Byte))
            Me.Columns.Add("Datum", GetType(Date))
            Me.Columns.Add("Postupak", GetType(Integer))
            Me.Columns.Add("Napomena", GetType(String))
            ' This is the only binary column. It holds a Byte array and is read back through the
            ' Izmena property as Byte().
            Me.Columns.Add("Izmena", GetType(Byte()))
            Me.Columns.Add("RUB0P1", GetType(String))
            Me.Columns.Add("RUB1P1", GetType(String))
            Me.Columns.Add("RUB1P2", GetType(String))
            Me.Columns.Add("RUB1P3", GetType(String))
            Me.Columns.Add("RUB1P4", GetType(String))
            Me.Columns.Add("RUB2P1", GetType(String))
            Me.Columns.Add("RUB2P2", GetType(String))
            Me.Columns.Add("RUB2P3", GetType(String))
            Me.Columns.Add("RUB2P4", GetType(String))
            Me.Columns.Add("RUB3P1", GetType(String))
            Me.Columns.Add("RUB3P2", GetType(String))
            Me.Columns.Add("RUB3P3", GetType(String))
            Me.Columns.Add("RUB3P4", GetType(String))
            Me.Columns.Add("RUB3P5", GetType(String))
            ' After RUB3P5 the names continue at RUB3P11, so there are no columns RUB3P6 to
            ' RUB3P10. Code that builds these column names from numbers in a loop must not assume
            ' the sequence is unbroken.
            Me.Columns.Add("RUB3P11", GetType(String))
            Me.Columns.Add("RUB3P12", GetType(String))
            Me.Columns.Add("RUB3P13", GetType(String))
            Me.Columns.Add("RUB3P14", GetType(String))
            Me.Columns.Add("RUB3P15", GetType(String))
            Me.Columns.Add("RUB4P1", GetType(String))
            Me.Columns.Add("RUB4P2", GetType(String))
            Me.Columns.Add("RUB4P3", GetType(String))
            Me.Columns.Add("RUB4P4", GetType(String))
            Me.Columns.Add("RUB4P5", GetType(String))
            Me.Columns.Add("RUB4P6", GetType(String))
            Me.Columns.Add("RUB5P1", GetType(String))
            Me.Columns.Add("RUB5P2", GetType(String))
            Me.Columns.Add("RUB5P3", GetType(String))
            Me.Columns.Add("RUB5P4", GetType(String))
            Me.Columns.Add("RUB5P5", GetType(String))
            Me.Columns.Add("RUB5P6", GetType(String))
            Me.Columns.Add("RUB6P1", GetType(String))
            Me.Columns.Add("RUB7P1", GetType(String))
            Me.Columns.Add("RUB8P1", GetType(String))
            Me.Columns.Add("RUB9P1", GetType(String))
            Me.Columns.Add("RUB10P1", GetType(String))
            Me.Columns.Add("RUB11P1", GetType(String))
            Me.Columns.Add("RUB12P1", GetType(String))
            Me.Columns.Add("RUB13P1", GetType(String))
            Me.Columns.Add("RUB13P2", GetType(String))
            Me.Columns.Add("RUB13P3", GetType(String))
            Me.Columns.Add("RUB13P4", GetType(String))
            Me.Columns.Add("RUB13P5", GetType(String))
            Me.Columns.Add("RUB14P1", GetType(String))
            Me.Columns.Add("RUB14P2", GetType(String))
            Me.Columns.Add("RUB14P3", GetType(String))
            Me.Columns.Add("RUB14P4", GetType(String))
            Me.Columns.Add("RUB14P5", GetType(String))
            Me.Columns.Add("RUB14P6", GetType(String))
            Me.Columns.Add("RUB14P7", GetType(String))
        End Sub

        ''' <summary>
        ''' Gives typed indexed access, so table(0) returns an EURCNRow without a cast at the call
        ''' site. The index is passed straight to Rows, so an index below zero, or at or beyond
        ''' Rows.Count, throws IndexOutOfRangeException. The CType succeeds because
        ''' NewRowFromBuilder makes every row of this table an EURCNRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As EURCNRow
            Get
                Return CType(Me.Rows(index), EURCNRow)
            End Get
        End Property

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, including through NewRow and while
        ''' loading data. Returning EURCNRow here is what makes the casts in Item, the typed
        ''' enumeration of TypedTableBase and the row properties work; a plain DataRow would make
        ''' those casts fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New EURCNRow(builder)
        End Function

        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder creates, because the framework uses it
        ''' when building arrays of this table's rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(EURCNRow)
        End Function
    End Class

    ''' <summary>
    ''' One row of the EURCN table.
    ''' </summary>
    Partial Public Class EURCNRow
        Inherits DataRow

        ''' <summary>
        ''' Friend, so code outside the assembly cannot build rows directly. A row is obtained from
        ''' EURCN.NewRow, which supplies the builder, and is then added with Rows.Add.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Each property reads and writes the column of the same name through the row's string
        ''' indexer. Reading a column that still holds DBNull throws InvalidCastException from
        ''' CType, and every column of a fresh row holds DBNull. Callers should therefore test
        ''' IsNull with the column name first, or assign every column they later read.
        ''' </summary>
        Public Property BrojDokumenta() As String
            Get
                Return CType(Me("BrojDokumenta"), String)
            End Get
            Set(ByVal value As String)
                ' Assigning a value on a row that is already in the table raises the table's
                ' ColumnChanging and ColumnChanged events. If the row was Unchanged, it becomes
                ' Modified, and the old value stays readable through DataRowVersion.Original until
                ' AcceptChanges.
                Me("BrojDokumenta") = value
            End Set
        End Property

        Public Property BrojOriginalDokumenta() As String
            Get
                Return CType(Me("BrojOriginalDokumenta"), String)
            End Get
            Set(ByVal value As String)
                Me("BrojOriginalDokumenta") = value
            End Set
        End Property

        ''' <summary>
        ''' This ID is held in a String column, so values are compared as text. For example, "01"
        ''' and "1" count as different values when filtering or selecting.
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
        ''' The Integer getter converts the stored value and, like the string properties, throws on
        ''' DBNull. An empty cell never reads back as zero.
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
        ''' The Byte type limits values to 0 through 255. A larger number, such as 300, fails while
        ''' the caller converts it to Byte, before the row is touched.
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
        ''' The full Date is stored, including its time of day. Nothing here truncates it to the
        ''' day, so comparisons and filters on Datum also see the time part.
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
        ''' Reads and writes the second Integer column, following the same conversion and DBNull
        ''' rules as VrstaDokumentaID.
        ''' </summary>
        Public Property Postupak() As Integer
            Get
                Return CType(Me("Postupak"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Postupak") = value
            End Set
        End Property

        Public Property Napomena() As String
            Get
                Return CType(Me("Napomena"), String)
            End Get
            Set(ByVal value As String)
                Me("Napomena") = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the array held in the cell. It throws InvalidCastException when the column is
        ''' DBNull, which includes every new row until a value is assigned.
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
        ''' The remaining properties all follow one pattern over the RUB columns, each bound to the
        ''' column with its own name. Adding a new column needs both a Columns.Add call in the table
        ''' constructor and a property like this one, with the same string in each.
        ''' </summary>
        Public Property RUB0P1() As String
            Get
                Return CType(Me("RUB0P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB0P1") = value
            End Set
        End Property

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
        ''' The RUB1 and RUB2 groups each have exactly four columns, P1 to P4, and their ordinals
        ''' run from 13 to 20.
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

        Public Property RUB3P3() As String
            Get
                Return CType(Me("RUB3P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB3P3") = value
            End Set
        End Property

        Public Property RUB3P4() As String
            Get
                Return CType(Me("RUB3P4"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB3P4") = value
            End Set
        End Property

        Public Property RUB3P5() As String
            Get
                Return CType(Me("RUB3P5"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB3P5") = value
            End Set
        End Property

        ''' <summary>
        ''' Bound to ordinal 26, directly after RUB3P5 at 25. This matches the gap in the column
        ''' list, so the RUB3 group has ten columns in total.
        ''' </summary>
        Public Property RUB3P11() As String
            Get
                Return CType(Me("RUB3P11"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB3P11") = value
            End Set
        End Property

        Public Property RUB3P12() As String
            Get
                Return CType(Me("RUB3P12"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB3P12") = value
            End Set
        End Property

        Public Property RUB3P13() As String
            Get
                Return CType(Me("RUB3P13"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB3P13") = value
            End Set
        End Property

        Public Property RUB3P14() As String
            Get
                Return CType(Me("RUB3P14"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB3P14") = value
            End Set
        End Property

        Public Property RUB3P15() As String
            Get
                Return CType(Me("RUB3P15"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB3P15") = value
            End Set
        End Property

        ''' <summary>
        ''' The RUB4 and RUB5 groups each run from P1 to P6, covering ordinals 32 to 43.
        ''' </summary>
        Public Property RUB4P1() As String
            Get
                Return CType(Me("RUB4P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB4P1") = value
            End Set
        End Property

        Public Property RUB4P2() As String
            Get
                Return CType(Me("RUB4P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB4P2") = value
            End Set
        End Property

        Public Property RUB4P3() As String
            Get
                Return CType(Me("RUB4P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB4P3") = value
            End Set
        End Property

        Public Property RUB4P4() As String
            Get
                Return CType(Me("RUB4P4"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB4P4") = value
            End Set
        End Property

        Public Property RUB4P5() As String
            Get
                Return CType(Me("RUB4P5"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB4P5") = value
            End Set
        End Property

        Public Property RUB4P6() As String
            Get
                Return CType(Me("RUB4P6"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB4P6") = value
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

        Public Property RUB5P2() As String
            Get
                Return CType(Me("RUB5P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB5P2") = value
            End Set
        End Property

        Public Property RUB5P3() As String
            Get
                Return CType(Me("RUB5P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB5P3") = value
            End Set
        End Property

        Public Property RUB5P4() As String
            Get
                Return CType(Me("RUB5P4"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB5P4") = value
            End Set
        End Property

        Public Property RUB5P5() As String
            Get
                Return CType(Me("RUB5P5"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB5P5") = value
            End Set
        End Property

        Public Property RUB5P6() As String
            Get
                Return CType(Me("RUB5P6"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB5P6") = value
            End Set
        End Property

        ''' <summary>
        ''' The groups from RUB6 to RUB12 each have only a P1 column, ordinals 44 to 50. A loop that
        ''' asks these groups for a P2 would hit a column that does not exist and throw.
        ''' </summary>
        Public Property RUB6P1() As String
            Get
                Return CType(Me("RUB6P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB6P1") = value
            End Set
        End Property

        Public Property RUB7P1() As String
            Get
                Return CType(Me("RUB7P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB7P1") = value
            End Set
        End Property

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

        Public Property RUB11P1() As String
            Get
                Return CType(Me("RUB11P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB11P1") = value
            End Set
        End Property

        Public Property RUB12P1() As String
            Get
                Return CType(Me("RUB12P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB12P1") = value
            End Set
        End Property

        ''' <summary>
        ''' The RUB13 group runs from P1 to P5, ordinals 51 to 55, and is followed by RUB14 with
        ''' seven columns.
        ''' </summary>
        Public Property RUB13P1() As String
            Get
                Return CType(Me("RUB13P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB13P1") = value
            End Set
        End Property

        Public Property RUB13P2() As String
            Get
                Return CType(Me("RUB13P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB13P2") = value
            End Set
        End Property

        Public Property RUB13P3() As String
            Get
                Return CType(Me("RUB13P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB13P3") = value
            End Set
        End Property

        Public Property RUB13P4() As String
            Get
                Return CType(Me("RUB13P4"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB13P4") = value
            End Set
        End Property

        Public Property RUB13P5() As String
            Get
                Return CType(Me("RUB13P5"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB13P5") = value
            End Set
        End Property

        Public Property RUB14P1() As String
            Get
                Return CType(Me("RUB14P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB14P1") = value
            End Set
        End Property

        Public Property RUB14P2() As String
            Get
                Return CType(Me("RUB14P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB14P2") = value
            End Set
        End Property

        Public Property RUB14P3() As String
            Get
                Return CType(Me("RUB14P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB14P3") = value
            End Set
        End Property

        Public Property RUB14P4() As String
            Get
                Return CType(Me("RUB14P4"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB14P4") = value
            End Set
        End Property

        Public Property RUB14P5() As String
            Get
                Return CType(Me("RUB14P5"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB14P5") = value
            End Set
        End Property

        Public Property RUB14P6() As String
            Get
                Return CType(Me("RUB14P6"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB14P6") = value
            End Set
        End Property

        ''' <summary>
        ''' This is the last column, at ordinal 61. A column appended at the end of the table
        ''' constructor would get ordinal 62, and any code that reads columns by ordinal depends on
        ''' this order staying unchanged.
        ''' </summary>
        Public Property RUB14P7() As String
            Get
                Return CType(Me("RUB14P7"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB14P7") = value
            End Set
        End Property
    End Class

End Class
