' Builds a typed DataSet with one typed table that declares three columns in its constructor: an
' Integer PostupakID and two String columns. InitClass creates and registers the table between
' BeginInit and EndInit. The read-only property returns that instance. The table's overrides keep
' its rows, clones and row arrays typed.
Option Strict Off
Option Explicit On

'''<summary>
'''The duties of a procedure (table PostupakDazbine). A save reads these columns, so they are declared.
'''</summary>
Partial Public Class DSPostupakDazbine
    Inherits Global.System.Data.DataSet

    Private tablePostupakDazbine As PostupakDazbineDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property PostupakDazbine() As PostupakDazbineDataTable
        Get
            Return Me.tablePostupakDazbine
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSPostupakDazbine"
        Me.tablePostupakDazbine = New PostupakDazbineDataTable()
        MyBase.Tables.Add(Me.tablePostupakDazbine)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PostupakDazbineDataTable
        Inherits Global.System.Data.TypedTableBase(Of PostupakDazbineRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "PostupakDazbine"
            ' None of the three columns has an expression, and each maps to an XML element.
            ' AllowDBNull keeps its default, so a new row holds DBNull in all three until each is
            ' assigned.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PostupakID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Dazbina", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NacinPlacanja", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        ''' <summary>
        ''' Clone and Copy create the new table through this, keeping it a PostupakDazbineDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PostupakDazbineDataTable()
        End Function

        ''' <summary>
        ''' Each row in the table, whether added by NewRow or by loading, is built here as a
        ''' PostupakDazbineRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PostupakDazbineRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PostupakDazbineRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PostupakDazbineRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows come only from the table's row builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
