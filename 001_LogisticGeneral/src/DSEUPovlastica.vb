' Creates a DataSet named DSEUPovlastica with one EUPovlastica table that declares no columns,
' plus typed table and row classes so that rows come out as EUPovlasticaRow. InitClass runs
' between BeginInit and EndInit in the constructor, and the EUPovlastica property returns the
' table it built.
Option Strict Off
Option Explicit On

'''<summary>
'''The EU preferential rates of one preference (table EUPovlastica). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSEUPovlastica
    Inherits Global.System.Data.DataSet

    Private tableEUPovlastica As EUPovlasticaDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property EUPovlastica() As EUPovlasticaDataTable
        Get
            Return Me.tableEUPovlastica
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSEUPovlastica"
        Me.tableEUPovlastica = New EUPovlasticaDataTable()
        MyBase.Tables.Add(Me.tableEUPovlastica)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class EUPovlasticaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EUPovlasticaRow)

        Public Sub New()
            MyBase.New
            ' A fill reaches this table only when it names EUPovlastica as the source table or
            ' maps to it; a plain Fill(dataset) would create a table named Table instead.
            Me.TableName = "EUPovlastica"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EUPovlasticaDataTable()
        End Function

        ''' <summary>
        ''' NewRow, Rows.Add with values and adapter fills all create their rows here, so each row
        ''' of the table is an EUPovlasticaRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EUPovlasticaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EUPovlasticaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EUPovlasticaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
