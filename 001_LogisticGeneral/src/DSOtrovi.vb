' Wraps a single typed table, Otrovi, in a DataSet so that callers reach it through a typed
' property rather than by name. The constructor builds and registers the table once, and the
' table's overrides keep rows and copies in the typed classes.
Option Strict Off
Option Explicit On

'''<summary>
'''The poisons (table Otrovi). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSOtrovi
    Inherits Global.System.Data.DataSet

    Private tableOtrovi As OtroviDataTable

    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the DataSet holds back its initialization
        ' work until the table has been added.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Otrovi() As OtroviDataTable
        Get
            Return Me.tableOtrovi
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSOtrovi"
        Me.tableOtrovi = New OtroviDataTable()
        MyBase.Tables.Add(Me.tableOtrovi)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OtroviDataTable
        Inherits Global.System.Data.TypedTableBase(Of OtroviRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Otrovi"
        End Sub

        ''' <summary>
        ''' DataTable.Clone and Copy call this, so a copy is again an OtroviDataTable and not a
        ''' plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OtroviDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OtroviRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OtroviRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OtroviRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Because this is Friend, code outside the assembly can only get rows from the table,
        ''' which builds them through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
