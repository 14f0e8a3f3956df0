Option Strict Off
Option Explicit On

'''<summary>
'''The forms library (table Formulari), without the forms' contents. Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSFormulari
    Inherits Global.System.Data.DataSet

    Private tableFormulari As FormulariDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Formulari() As FormulariDataTable
        Get
            Return Me.tableFormulari
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSFormulari"
        Me.tableFormulari = New FormulariDataTable()
        MyBase.Tables.Add(Me.tableFormulari)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FormulariDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormulariRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Formulari"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FormulariDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FormulariRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FormulariRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FormulariRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
