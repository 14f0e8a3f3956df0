Option Strict Off
Option Explicit On

'''<summary>
'''The electrical and electronic products fee per tariff number (table NaknadaEE). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSNaknadaEE
    Inherits Global.System.Data.DataSet

    Private tableNaknadaEE As NaknadaEEDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property NaknadaEE() As NaknadaEEDataTable
        Get
            Return Me.tableNaknadaEE
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSNaknadaEE"
        Me.tableNaknadaEE = New NaknadaEEDataTable()
        MyBase.Tables.Add(Me.tableNaknadaEE)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NaknadaEEDataTable
        Inherits Global.System.Data.TypedTableBase(Of NaknadaEERow)

        Public Sub New()
            MyBase.New
            Me.TableName = "NaknadaEE"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NaknadaEEDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NaknadaEERow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NaknadaEERow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NaknadaEERow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
