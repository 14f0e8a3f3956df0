' Holds the PodesavanjeStampa table as the one typed table of its own DataSet. The constructor
' runs InitClass inside BeginInit and EndInit, InitClass creates and registers the table, and the
' property hands back that registered instance.
Option Strict Off
Option Explicit On

'''<summary>
'''The print layouts of the forms (table PodesavanjeStampa). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSPodesavanjeStampa
    Inherits Global.System.Data.DataSet

    Private tablePodesavanjeStampa As PodesavanjeStampaDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property PodesavanjeStampa() As PodesavanjeStampaDataTable
        Get
            Return Me.tablePodesavanjeStampa
        End Get
    End Property

    ''' <summary>
    ''' DataSetName is also the root element name used when the DataSet is written as XML.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DSPodesavanjeStampa"
        Me.tablePodesavanjeStampa = New PodesavanjeStampaDataTable()
        MyBase.Tables.Add(Me.tablePodesavanjeStampa)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PodesavanjeStampaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PodesavanjeStampaRow)

        Public Sub New()
            MyBase.New
            ' No columns are declared, so code that reads a column by name fails until a fill has
            ' added that column.
            Me.TableName = "PodesavanjeStampa"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PodesavanjeStampaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PodesavanjeStampaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PodesavanjeStampaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PodesavanjeStampaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The table passes in the builder that DataTable supplies when NewRowFromBuilder runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
