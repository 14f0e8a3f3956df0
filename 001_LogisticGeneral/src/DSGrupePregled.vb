Option Strict Off
Option Explicit On

'''<summary>
'''The groups of an overview (documents, orders, SS orders, regulations, forms), as the
'''Grupe table holds them. Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSGrupePregled
    Inherits Global.System.Data.DataSet

    Private tableGrupe As GrupeDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Grupe() As GrupeDataTable
        Get
            Return Me.tableGrupe
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSGrupePregled"
        Me.tableGrupe = New GrupeDataTable()
        MyBase.Tables.Add(Me.tableGrupe)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GrupeDataTable
        Inherits Global.System.Data.TypedTableBase(Of GrupeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Grupe"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GrupeDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GrupeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GrupeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GrupeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
