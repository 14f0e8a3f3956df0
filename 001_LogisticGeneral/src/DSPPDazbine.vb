' Exposes the PPDazbine table as a typed member of its own DataSet. InitClass runs once from the
' constructor: it names the DataSet, creates the table and adds it to Tables. The table's
' overrides then send row creation and cloning back to the typed classes.
Option Strict Off
Option Explicit On

'''<summary>
'''The agricultural duties per tariff number (table PPDazbine). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSPPDazbine
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Holds the same instance that InitClass adds to Tables, so changes made through the property
    ''' and through Tables("PPDazbine") reach one table.
    ''' </summary>
    Private tablePPDazbine As PPDazbineDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property PPDazbine() As PPDazbineDataTable
        Get
            Return Me.tablePPDazbine
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSPPDazbine"
        Me.tablePPDazbine = New PPDazbineDataTable()
        MyBase.Tables.Add(Me.tablePPDazbine)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PPDazbineDataTable
        Inherits Global.System.Data.TypedTableBase(Of PPDazbineRow)

        Public Sub New()
            MyBase.New
            ' The table starts with no columns, so a row added before any fill has no fields.
            Me.TableName = "PPDazbine"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PPDazbineDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PPDazbineRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class this table holds, matching the class that
        ''' NewRowFromBuilder builds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PPDazbineRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PPDazbineRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
