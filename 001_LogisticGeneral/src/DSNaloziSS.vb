Option Strict Off
Option Explicit On

'''<summary>
'''The overview of shipping (SS) orders (view vNalogSS). Fill adds the columns that the
'''SELECT returns.
'''</summary>
Partial Public Class DSNaloziSS
    Inherits Global.System.Data.DataSet

    Private tablevNalogSS As vNalogSSDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property vNalogSS() As vNalogSSDataTable
        Get
            Return Me.tablevNalogSS
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSNaloziSS"
        Me.tablevNalogSS = New vNalogSSDataTable()
        MyBase.Tables.Add(Me.tablevNalogSS)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vNalogSSDataTable
        Inherits Global.System.Data.TypedTableBase(Of vNalogSSRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vNalogSS"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vNalogSSDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vNalogSSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vNalogSSRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vNalogSSRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
