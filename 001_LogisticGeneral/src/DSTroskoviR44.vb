' A typed data set with one table, TroskoviR44, which declares no columns of its own, so its
' schema comes only from whatever fills it. The constructor runs InitClass between BeginInit and
' EndInit to name the set and attach the table. The table's overrides make every row it creates a
' TroskoviR44Row. That row class adds no accessors, so values are read by column name through the
' base DataRow indexer.
Option Strict Off
Option Explicit On

'''<summary>
'''The costs of field 44 (table TroskoviR44). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSTroskoviR44
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Created once in InitClass and never replaced, so the property below always returns this same
    ''' instance.
    ''' </summary>
    Private tableTroskoviR44 As TroskoviR44DataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property TroskoviR44() As TroskoviR44DataTable
        Get
            Return Me.tableTroskoviR44
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSTroskoviR44"
        Me.tableTroskoviR44 = New TroskoviR44DataTable()
        MyBase.Tables.Add(Me.tableTroskoviR44)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TroskoviR44DataTable
        Inherits Global.System.Data.TypedTableBase(Of TroskoviR44Row)

        ''' <summary>
        ''' Only the name is set and there is no InitClass here, so a new table has zero columns
        ''' until it is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "TroskoviR44"
        End Sub

        ''' <summary>
        ''' Clone and Copy go through this, so a copied table is again a TroskoviR44DataTable and
        ''' its rows stay typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TroskoviR44DataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TroskoviR44Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TroskoviR44Row)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TroskoviR44Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so outside the assembly rows come only from the table's NewRow or from a fill.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
