' Holds one typed table named "Kvote" that declares no columns of its own. The dataset constructor
' builds the table between BeginInit and EndInit, registers it in Tables and exposes it through
' Kvote. The table's overrides make the rows it builds KvoteRow instances and make its clones
' KvoteDataTable again.
Option Strict Off
Option Explicit On

'''<summary>
'''The tariff quotas (table Kvote). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSKvote
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Set once by InitClass; the Kvote property returns this same instance that sits in Tables.
    ''' </summary>
    Private tableKvote As KvoteDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Kvote() As KvoteDataTable
        Get
            Return Me.tableKvote
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSKvote"
        Me.tableKvote = New KvoteDataTable()
        MyBase.Tables.Add(Me.tableKvote)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KvoteDataTable
        Inherits Global.System.Data.TypedTableBase(Of KvoteRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Kvote"
        End Sub

        ''' <summary>
        ''' DataTable.Clone calls this, so a cloned table keeps the typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KvoteDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KvoteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KvoteRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KvoteRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so code outside this assembly gets rows through the table's NewRow rather than
        ''' this constructor.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
