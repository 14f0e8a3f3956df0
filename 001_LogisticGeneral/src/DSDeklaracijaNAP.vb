Option Strict Off
Option Explicit On

'''<summary>
'''The declarations of the NAP overview, as the view vDeklaracijaNAP lists them. Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSDeklaracijaNAP
    Inherits Global.System.Data.DataSet

    Private tablevDeklaracijaNAP As vDeklaracijaNAPDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property vDeklaracijaNAP() As vDeklaracijaNAPDataTable
        Get
            Return Me.tablevDeklaracijaNAP
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSDeklaracijaNAP"
        Me.tablevDeklaracijaNAP = New vDeklaracijaNAPDataTable()
        MyBase.Tables.Add(Me.tablevDeklaracijaNAP)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vDeklaracijaNAPDataTable
        Inherits Global.System.Data.TypedTableBase(Of vDeklaracijaNAPRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vDeklaracijaNAP"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vDeklaracijaNAPDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vDeklaracijaNAPRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vDeklaracijaNAPRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vDeklaracijaNAPRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
