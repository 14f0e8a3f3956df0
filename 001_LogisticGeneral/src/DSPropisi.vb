Option Strict Off
Option Explicit On

'''<summary>
'''The regulations library (table Propisi), without the regulations' contents. Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSPropisi
    Inherits Global.System.Data.DataSet

    Private tablePropisi As PropisiDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Propisi() As PropisiDataTable
        Get
            Return Me.tablePropisi
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSPropisi"
        Me.tablePropisi = New PropisiDataTable()
        MyBase.Tables.Add(Me.tablePropisi)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PropisiDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropisiRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Propisi"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PropisiDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PropisiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PropisiRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PropisiRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
