' Wraps a single typed table, KodeksSifara, that starts without any columns, so its schema is
' whatever a data adapter's Fill supplies. Rows come out as KodeksSifaraRow but carry no typed
' properties, so values are read through the DataRow indexer by column name or ordinal.
Option Strict Off
Option Explicit On

'''<summary>
'''The code book per field (table KodeksSifara). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSKodeksSifara
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The single table, created in InitClass and shared through the KodeksSifara property.
    ''' </summary>
    Private tableKodeksSifara As KodeksSifaraDataTable

    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the table is created while the DataSet is
        ' initializing. EndInit must come last to end that state.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property KodeksSifara() As KodeksSifaraDataTable
        Get
            Return Me.tableKodeksSifara
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSKodeksSifara"
        Me.tableKodeksSifara = New KodeksSifaraDataTable()
        MyBase.Tables.Add(Me.tableKodeksSifara)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KodeksSifaraDataTable
        Inherits Global.System.Data.TypedTableBase(Of KodeksSifaraRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "KodeksSifara"
        End Sub

        ''' <summary>
        ''' Clone and Copy get a KodeksSifaraDataTable back, so casts to the typed table stay valid
        ''' on copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KodeksSifaraDataTable()
        End Function

        ''' <summary>
        ''' Every row, including those Fill adds, is created as a KodeksSifaraRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KodeksSifaraRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base DataTable the row type to use for arrays it builds, such as the result of
        ''' Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KodeksSifaraRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KodeksSifaraRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
