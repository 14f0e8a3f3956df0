' Builds a typed DataSet holding one typed table with no declared columns. The constructor runs
' InitClass between BeginInit and EndInit. InitClass creates the table and adds it to Tables under
' the name PovlasticaStopa. The read-only property returns that same instance. The table's
' overrides make clones, new rows and row arrays use the typed classes.
Option Strict Off
Option Explicit On

'''<summary>
'''The preferential rates per tariff number and country (table PovlasticaStopa). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSPovlasticaStopa
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Holds the table created in InitClass; the property has no setter, so callers cannot swap it.
    ''' </summary>
    Private tablePovlasticaStopa As PovlasticaStopaDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property PovlasticaStopa() As PovlasticaStopaDataTable
        Get
            Return Me.tablePovlasticaStopa
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSPovlasticaStopa"
        Me.tablePovlasticaStopa = New PovlasticaStopaDataTable()
        MyBase.Tables.Add(Me.tablePovlasticaStopa)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PovlasticaStopaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PovlasticaStopaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "PovlasticaStopa"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PovlasticaStopaDataTable()
        End Function

        ''' <summary>
        ''' Rows from NewRow and rows from loading are all created here as PovlasticaStopaRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PovlasticaStopaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PovlasticaStopaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PovlasticaStopaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows come only from the table's row builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
