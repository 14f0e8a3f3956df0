' Builds a typed DataSet holding one typed table that declares no columns. InitClass runs between
' BeginInit and EndInit, creates the table and registers it in Tables. The read-only property
' returns that instance. The table's overrides keep clones, rows and row arrays typed.
Option Strict Off
Option Explicit On

'''<summary>
'''The preferences (table Povlastice or PovlasticeEU). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSPovlastice
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Set in InitClass to the instance that is added to Tables.
    ''' </summary>
    Private tablePovlastice As PovlasticeDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Povlastice() As PovlasticeDataTable
        Get
            Return Me.tablePovlastice
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSPovlastice"
        Me.tablePovlastice = New PovlasticeDataTable()
        MyBase.Tables.Add(Me.tablePovlastice)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PovlasticeDataTable
        Inherits Global.System.Data.TypedTableBase(Of PovlasticeRow)

        Public Sub New()
            MyBase.New
            ' The name is fixed here, so Tables("Povlastice") and the Povlastice property return
            ' the same instance.
            Me.TableName = "Povlastice"
        End Sub

        ''' <summary>
        ''' Clone and Copy build the new table here, so the copy keeps the typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PovlasticeDataTable()
        End Function

        ''' <summary>
        ''' Every row, whether from NewRow or from loading, is created here as a PovlasticeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PovlasticeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PovlasticeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PovlasticeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
