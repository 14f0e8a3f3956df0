' A typed data set holding one table, VrstaDokumenta, that declares no columns, so its shape is
' whatever the filling query supplies. The constructor attaches the table inside BeginInit and
' EndInit by way of InitClass. The table's overrides give every row it creates, copies included,
' the class VrstaDokumentaRow. That class only wraps the base DataRow, so callers read fields by
' column name.
Option Strict Off
Option Explicit On

'''<summary>
'''The kinds of documents (table VrstaDokumenta). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSVrsteDokumenata
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The set's only table, made in InitClass and kept for the life of the data set.
    ''' </summary>
    Private tableVrstaDokumenta As VrstaDokumentaDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property VrstaDokumenta() As VrstaDokumentaDataTable
        Get
            Return Me.tableVrstaDokumenta
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSVrsteDokumenata"
        Me.tableVrstaDokumenta = New VrstaDokumentaDataTable()
        MyBase.Tables.Add(Me.tableVrstaDokumenta)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VrstaDokumentaDataTable
        Inherits Global.System.Data.TypedTableBase(Of VrstaDokumentaRow)

        ''' <summary>
        ''' No columns are added here, so a freshly built table is empty in both rows and schema.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VrstaDokumenta"
        End Sub

        ''' <summary>
        ''' Used by Clone and Copy, so a copy keeps this typed table class rather than falling back
        ''' to a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VrstaDokumentaDataTable()
        End Function

        ''' <summary>
        ''' The DataTable calls this for every row it makes, a fill included, so each row in Rows is
        ''' a VrstaDokumentaRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VrstaDokumentaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VrstaDokumentaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VrstaDokumentaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Adds no typed accessors, so a field is reached by name; a misspelled name fails at run
        ''' time, not at compile time.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
