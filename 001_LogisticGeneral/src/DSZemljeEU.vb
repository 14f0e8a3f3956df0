' A typed data set with one table, ZemljeEU, that declares no columns, so the columns come only
' from what is loaded into it. The constructor names the set and adds the table through InitClass,
' bracketed by BeginInit and EndInit. Overrides on the table make its rows and its copies use the
' typed classes. The row class exposes no fields, so values are read by column name.
Option Strict Off
Option Explicit On

'''<summary>
'''The EU countries (table ZemljeEU). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSZemljeEU
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The set's only table, created in InitClass and never swapped out.
    ''' </summary>
    Private tableZemljeEU As ZemljeEUDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property ZemljeEU() As ZemljeEUDataTable
        Get
            Return Me.tableZemljeEU
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSZemljeEU"
        Me.tableZemljeEU = New ZemljeEUDataTable()
        MyBase.Tables.Add(Me.tableZemljeEU)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ZemljeEUDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZemljeEURow)

        ''' <summary>
        ''' No columns are declared, so a new table stays empty in schema until it is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ZemljeEU"
        End Sub

        ''' <summary>
        ''' Keeps the typed class on Clone and Copy, since both create the copy through this.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZemljeEUDataTable()
        End Function

        ''' <summary>
        ''' Called by the DataTable for each new row, so every row in Rows is a ZemljeEURow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZemljeEURow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZemljeEURow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZemljeEURow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows are created only by the table itself.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
