' Holds one typed table for the vNalogCarinjenje view. The constructor runs InitClass between
' BeginInit and EndInit to create the table and add it to Tables, and the vNalogCarinjenje
' property returns that instance. The table defines no columns of its own, so until data is loaded
' it has zero columns and its rows carry no values. Its overrides make every row a
' vNalogCarinjenjeRow, which has no typed accessors, so values are read by the column names the
' loaded data brings.
Option Strict Off
Option Explicit On

'''<summary>
'''The overview of clearance orders (view vNalogCarinjenje). Fill adds the columns that the
'''SELECT returns.
'''</summary>
Partial Public Class DSNalozi
    Inherits Global.System.Data.DataSet

    Private tablevNalogCarinjenje As vNalogCarinjenjeDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property vNalogCarinjenje() As vNalogCarinjenjeDataTable
        Get
            Return Me.tablevNalogCarinjenje
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSNalozi"
        Me.tablevNalogCarinjenje = New vNalogCarinjenjeDataTable()
        MyBase.Tables.Add(Me.tablevNalogCarinjenje)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vNalogCarinjenjeDataTable
        Inherits Global.System.Data.TypedTableBase(Of vNalogCarinjenjeRow)

        Public Sub New()
            MyBase.New
            ' A fill or ReadXml must target this exact name for its rows to land in this table
            ' instead of in a newly created one.
            Me.TableName = "vNalogCarinjenje"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vNalogCarinjenjeDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vNalogCarinjenjeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vNalogCarinjenjeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vNalogCarinjenjeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
