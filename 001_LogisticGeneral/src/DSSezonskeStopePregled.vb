' Builds a typed DataSet with a single typed table that declares no columns. The constructor runs
' InitClass inside BeginInit/EndInit. InitClass creates the table and registers it under the name
' SezonskeStopePregled. The read-only property returns that registered instance. The table's
' overrides keep clones, new rows and row arrays typed.
Option Strict Off
Option Explicit On

'''<summary>
'''The seasonal rates with the tariff line name. Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSSezonskeStopePregled
    Inherits Global.System.Data.DataSet

    Private tableSezonskeStopePregled As SezonskeStopePregledDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property SezonskeStopePregled() As SezonskeStopePregledDataTable
        Get
            Return Me.tableSezonskeStopePregled
        End Get
    End Property

    ''' <summary>
    ''' DataSetName is the root element name in GetXml and WriteXml output. The table added below is
    ''' the set's only entry in Tables.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DSSezonskeStopePregled"
        Me.tableSezonskeStopePregled = New SezonskeStopePregledDataTable()
        MyBase.Tables.Add(Me.tableSezonskeStopePregled)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SezonskeStopePregledDataTable
        Inherits Global.System.Data.TypedTableBase(Of SezonskeStopePregledRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "SezonskeStopePregled"
        End Sub

        ''' <summary>
        ''' Clone and Copy create the new table through this, keeping it typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SezonskeStopePregledDataTable()
        End Function

        ''' <summary>
        ''' Each row, whether from NewRow or from loading, is built here as a
        ''' SezonskeStopePregledRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SezonskeStopePregledRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SezonskeStopePregledRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SezonskeStopePregledRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows come only from the table's row builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
