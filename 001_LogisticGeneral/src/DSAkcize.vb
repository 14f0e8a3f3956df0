' Sets up a DataSet named DSAkcize with one table, Akcize, that has no declared columns, plus
' typed table and row classes for it. The constructor calls InitClass between BeginInit and
' EndInit, and the Akcize property returns the table field that InitClass set.
Option Strict Off
Option Explicit On

'''<summary>
'''The excise duties (table Akcize). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSAkcize
    Inherits Global.System.Data.DataSet

    Private tableAkcize As AkcizeDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Akcize() As AkcizeDataTable
        Get
            Return Me.tableAkcize
        End Get
    End Property

    ''' <summary>
    ''' The table is created and then added, so after the constructor the Akcize property and
    ''' Tables(0) point at the same object.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DSAkcize"
        Me.tableAkcize = New AkcizeDataTable()
        MyBase.Tables.Add(Me.tableAkcize)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AkcizeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AkcizeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Akcize"
        End Sub

        ''' <summary>
        ''' Clone and Copy call this, so a copied table is again an AkcizeDataTable rather than a
        ''' plain DataTable, and its rows are still AkcizeRow.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AkcizeDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AkcizeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AkcizeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AkcizeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
