' Creates a DataSet named DSAkcizePregled with a single AkcizePregled table whose columns are not
' declared in code, plus typed table and row classes. InitClass, run between BeginInit and EndInit
' in the constructor, builds the table and adds it to Tables. The AkcizePregled property returns
' that same instance.
Option Strict Off
Option Explicit On

'''<summary>
'''The tariff lines with their excise duties. Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSAkcizePregled
    Inherits Global.System.Data.DataSet

    Private tableAkcizePregled As AkcizePregledDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property AkcizePregled() As AkcizePregledDataTable
        Get
            Return Me.tableAkcizePregled
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSAkcizePregled"
        Me.tableAkcizePregled = New AkcizePregledDataTable()
        MyBase.Tables.Add(Me.tableAkcizePregled)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AkcizePregledDataTable
        Inherits Global.System.Data.TypedTableBase(Of AkcizePregledRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "AkcizePregled"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AkcizePregledDataTable()
        End Function

        ''' <summary>
        ''' Each row the table makes through NewRow, through Rows.Add with a value array or through
        ''' a fill passes through this hook, so every row in the table is an AkcizePregledRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AkcizePregledRow(builder)
        End Function

        ''' <summary>
        ''' The DataTable uses this type when it builds row arrays, so the array returned by Select
        ''' can be cast to AkcizePregledRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AkcizePregledRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AkcizePregledRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
