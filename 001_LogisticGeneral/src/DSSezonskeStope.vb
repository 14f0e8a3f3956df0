' Builds a typed DataSet with one typed table and no declared columns. InitClass creates the table
' and adds it to Tables between BeginInit and EndInit. The read-only property returns it. The
' overrides route cloning, row creation and row arrays to the typed classes.
Option Strict Off
Option Explicit On

'''<summary>
'''The seasonal rates per tariff number (table SezonskeStope). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSSezonskeStope
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Set in InitClass to the instance added to Tables; the property returns it without creating
    ''' anything.
    ''' </summary>
    Private tableSezonskeStope As SezonskeStopeDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property SezonskeStope() As SezonskeStopeDataTable
        Get
            Return Me.tableSezonskeStope
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSSezonskeStope"
        Me.tableSezonskeStope = New SezonskeStopeDataTable()
        MyBase.Tables.Add(Me.tableSezonskeStope)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SezonskeStopeDataTable
        Inherits Global.System.Data.TypedTableBase(Of SezonskeStopeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "SezonskeStope"
        End Sub

        ''' <summary>
        ''' Clone and Copy create the new table here, so a copy is still a SezonskeStopeDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SezonskeStopeDataTable()
        End Function

        ''' <summary>
        ''' Rows from NewRow and from loading all come through here as SezonskeStopeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SezonskeStopeRow(builder)
        End Function

        ''' <summary>
        ''' The table uses this type to allocate arrays of its rows, such as the result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SezonskeStopeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SezonskeStopeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
