' Defines the PodesavanjeRubrika table with a fixed schema inside its own DataSet. Unlike tables
' that wait for a fill, this one gets five columns from its constructor, so a fresh DataSet is
' ready for rows whose values are set by column name before any data is loaded. InitClass creates
' the table once and adds it to Tables, and the overrides keep rows and clones typed.
Option Strict Off
Option Explicit On

'''<summary>
'''The field settings of a procedure (table PodesavanjeRubrika). A save reads these columns, so they are declared.
'''</summary>
Partial Public Class DSPodesavanjeRubrika
    Inherits Global.System.Data.DataSet

    Private tablePodesavanjeRubrika As PodesavanjeRubrikaDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property PodesavanjeRubrika() As PodesavanjeRubrikaDataTable
        Get
            Return Me.tablePodesavanjeRubrika
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSPodesavanjeRubrika"
        Me.tablePodesavanjeRubrika = New PodesavanjeRubrikaDataTable()
        MyBase.Tables.Add(Me.tablePodesavanjeRubrika)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PodesavanjeRubrikaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PodesavanjeRubrikaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "PodesavanjeRubrika"
            ' No column has an expression, so each one stores values rather than computing them,
            ' and each maps as an XML element. No key or uniqueness is set, so two rows with the
            ' same PostupakID and Rubrika are both accepted.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PostupakID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Rubrika", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' A value put in Obavezna or Vidljiva is converted to Boolean, and a value that cannot
            ' be converted makes the assignment throw. As with the other columns, DBNull is
            ' allowed.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Obavezna", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Vidljiva", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PodrazumevanaVrednost", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PodesavanjeRubrikaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PodesavanjeRubrikaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PodesavanjeRubrikaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PodesavanjeRubrikaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
