' A typed data set with a single table, ZemljeEAEU, that carries no column definitions and takes
' its columns from the data loaded into it. Construction runs InitClass inside BeginInit and
' EndInit, which names the set and adds the table. The table's overrides make every row it
' creates, and every copy of itself, use the typed classes below. The row class has no field
' properties, so values are read by column name.
Option Strict Off
Option Explicit On

'''<summary>
'''The EAEU countries (table ZemljeEAEU). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSZemljeEAEU
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Made in InitClass and returned unchanged by the property below.
    ''' </summary>
    Private tableZemljeEAEU As ZemljeEAEUDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property ZemljeEAEU() As ZemljeEAEUDataTable
        Get
            Return Me.tableZemljeEAEU
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSZemljeEAEU"
        Me.tableZemljeEAEU = New ZemljeEAEUDataTable()
        MyBase.Tables.Add(Me.tableZemljeEAEU)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ZemljeEAEUDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZemljeEAEURow)

        ''' <summary>
        ''' Sets the name only, so the table has no columns until data is loaded into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ZemljeEAEU"
        End Sub

        ''' <summary>
        ''' Clone and Copy call this, so a copy is again a ZemljeEAEUDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZemljeEAEUDataTable()
        End Function

        ''' <summary>
        ''' Every row the table builds, on NewRow or during a fill, is created here as a
        ''' ZemljeEAEURow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZemljeEAEURow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZemljeEAEURow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZemljeEAEURow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend constructor: code outside the assembly obtains rows only through the table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
