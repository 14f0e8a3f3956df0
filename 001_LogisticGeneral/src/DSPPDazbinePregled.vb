' Gives the PPDazbinePregled table a typed home in its own DataSet. The constructor calls
' InitClass between BeginInit and EndInit. InitClass names the set, creates the one table and adds
' it to Tables, and the property then returns that table.
Option Strict Off
Option Explicit On

'''<summary>
'''The agricultural duties with the tariff line name. Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSPPDazbinePregled
    Inherits Global.System.Data.DataSet

    Private tablePPDazbinePregled As PPDazbinePregledDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The property is read-only, so callers cannot swap the table out; they can only change its
    ''' columns and rows.
    ''' </summary>
    Public ReadOnly Property PPDazbinePregled() As PPDazbinePregledDataTable
        Get
            Return Me.tablePPDazbinePregled
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSPPDazbinePregled"
        Me.tablePPDazbinePregled = New PPDazbinePregledDataTable()
        MyBase.Tables.Add(Me.tablePPDazbinePregled)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PPDazbinePregledDataTable
        Inherits Global.System.Data.TypedTableBase(Of PPDazbinePregledRow)

        Public Sub New()
            MyBase.New
            ' Only the name is set here, and the column list stays empty until something adds
            ' columns.
            Me.TableName = "PPDazbinePregled"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PPDazbinePregledDataTable()
        End Function

        ''' <summary>
        ''' DataTable calls this for each new row, including rows that a fill appends, so every row
        ''' of this table is a PPDazbinePregledRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PPDazbinePregledRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PPDazbinePregledRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PPDazbinePregledRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
