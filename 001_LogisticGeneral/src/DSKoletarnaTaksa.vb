' Holds one typed table, KoletarnaTaksa, that has no predefined columns, so Fill decides its
' schema from the query result. Its rows are KoletarnaTaksaRow objects without typed properties,
' so each value is read through the DataRow indexer by column name or ordinal.
Option Strict Off
Option Explicit On

'''<summary>
'''The parcel fees (table KoletarnaTaksa). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSKoletarnaTaksa
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The single table, created during InitClass and shared through the KoletarnaTaksa property.
    ''' </summary>
    Private tableKoletarnaTaksa As KoletarnaTaksaDataTable

    Public Sub New()
        MyBase.New
        ' InitClass runs between BeginInit and EndInit, so the table is added while the DataSet is
        ' initializing. EndInit must follow to end that state.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property KoletarnaTaksa() As KoletarnaTaksaDataTable
        Get
            Return Me.tableKoletarnaTaksa
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSKoletarnaTaksa"
        Me.tableKoletarnaTaksa = New KoletarnaTaksaDataTable()
        MyBase.Tables.Add(Me.tableKoletarnaTaksa)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KoletarnaTaksaDataTable
        Inherits Global.System.Data.TypedTableBase(Of KoletarnaTaksaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "KoletarnaTaksa"
        End Sub

        ''' <summary>
        ''' Lets Clone and Copy produce a KoletarnaTaksaDataTable, so a copy can still be cast to
        ''' the typed table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KoletarnaTaksaDataTable()
        End Function

        ''' <summary>
        ''' Each row the table creates, including rows added by Fill, is built here as a
        ''' KoletarnaTaksaRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KoletarnaTaksaRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base DataTable the row type it uses when it builds row arrays, such as the
        ''' result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KoletarnaTaksaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KoletarnaTaksaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
