' Defines a DataSet named DSCTPosebneOznake with one CTPosebneOznake table that declares no
' columns, along with typed table and row classes for it. The constructor wraps InitClass in
' BeginInit and EndInit, and the CTPosebneOznake property returns the table that InitClass
' created.
Option Strict Off
Option Explicit On

'''<summary>
'''The special marks of tariff numbers (table CTPosebneOznake). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSCTPosebneOznake
    Inherits Global.System.Data.DataSet

    Private tableCTPosebneOznake As CTPosebneOznakeDataTable

    ''' <summary>
    ''' BeginInit defers constraint and relation work until EndInit. InitClass only adds the table,
    ''' so the CTPosebneOznake property is ready to use as soon as New returns.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property CTPosebneOznake() As CTPosebneOznakeDataTable
        Get
            Return Me.tableCTPosebneOznake
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSCTPosebneOznake"
        Me.tableCTPosebneOznake = New CTPosebneOznakeDataTable()
        MyBase.Tables.Add(Me.tableCTPosebneOznake)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CTPosebneOznakeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CTPosebneOznakeRow)

        Public Sub New()
            MyBase.New
            ' Rows arrive here from a data adapter only when the fill names CTPosebneOznake as its
            ' source table or a mapping points to it; otherwise the adapter creates a new table
            ' named Table.
            Me.TableName = "CTPosebneOznake"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CTPosebneOznakeDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CTPosebneOznakeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CTPosebneOznakeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CTPosebneOznakeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
