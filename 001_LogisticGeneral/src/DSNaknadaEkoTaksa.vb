' Defines a dataset with a single typed table, "NaknadaEkoTaksa", that has no predefined columns.
' The constructor runs InitClass between BeginInit and EndInit to create that table and add it to
' Tables. The nested table class supplies the table name plus the factories for its typed rows and
' its clones.
Option Strict Off
Option Explicit On

'''<summary>
'''The eco fee per tariff number (table NaknadaEkoTaksa). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSNaknadaEkoTaksa
    Inherits Global.System.Data.DataSet

    Private tableNaknadaEkoTaksa As NaknadaEkoTaksaDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property NaknadaEkoTaksa() As NaknadaEkoTaksaDataTable
        Get
            Return Me.tableNaknadaEkoTaksa
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSNaknadaEkoTaksa"
        Me.tableNaknadaEkoTaksa = New NaknadaEkoTaksaDataTable()
        ' Adding the table here makes it reachable both by Tables("NaknadaEkoTaksa") and by the
        ' NaknadaEkoTaksa property, and both return the same object.
        MyBase.Tables.Add(Me.tableNaknadaEkoTaksa)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NaknadaEkoTaksaDataTable
        Inherits Global.System.Data.TypedTableBase(Of NaknadaEkoTaksaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "NaknadaEkoTaksa"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NaknadaEkoTaksaDataTable()
        End Function

        ''' <summary>
        ''' DataTable.NewRow goes through this override, so new rows arrive typed as
        ''' NaknadaEkoTaksaRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NaknadaEkoTaksaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NaknadaEkoTaksaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NaknadaEkoTaksaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
