' Builds a typed DataSet that holds one typed table. The constructor creates that table and
' registers it between BeginInit and EndInit. The read-only property hands out that same
' registered instance. The table's overrides make every row, clone and row array use the typed
' classes. The table declares no columns of its own.
Option Strict Off
Option Explicit On

'''<summary>
'''The taxes (table Porezi). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSPorezi
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Assigned in InitClass to the same instance that is added to Tables, so the property and
    ''' Tables("Porezi") reach one table.
    ''' </summary>
    Private tablePorezi As PoreziDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Porezi() As PoreziDataTable
        Get
            Return Me.tablePorezi
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSPorezi"
        Me.tablePorezi = New PoreziDataTable()
        MyBase.Tables.Add(Me.tablePorezi)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PoreziDataTable
        Inherits Global.System.Data.TypedTableBase(Of PoreziRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Porezi"
        End Sub

        ''' <summary>
        ''' Clone and Copy create the new table through this, so a copy stays a PoreziDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PoreziDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PoreziRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PoreziRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PoreziRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
