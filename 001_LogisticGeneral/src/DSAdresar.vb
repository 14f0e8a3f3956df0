' Builds a DataSet named DSAdresar holding a single Adresar table that starts with no columns,
' together with typed table and row classes so that rows the table creates come out as AdresarRow.
' The constructor runs InitClass between BeginInit and EndInit. The Adresar property then hands
' back the one table instance that InitClass created and added to Tables.
Option Strict Off
Option Explicit On

'''<summary>
'''The address book (table Adresar). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSAdresar
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Set once by InitClass and not reassigned in the class, so every read of Adresar returns the
    ''' same object that sits at Tables(0).
    ''' </summary>
    Private tableAdresar As AdresarDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Adresar() As AdresarDataTable
        Get
            Return Me.tableAdresar
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSAdresar"
        Me.tableAdresar = New AdresarDataTable()
        MyBase.Tables.Add(Me.tableAdresar)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AdresarDataTable
        Inherits Global.System.Data.TypedTableBase(Of AdresarRow)

        Public Sub New()
            MyBase.New
            ' A data adapter puts rows here only when the fill names Adresar as its source table
            ' or a table mapping points to it; a plain Fill(dataset) creates a separate table
            ' named Table instead.
            Me.TableName = "Adresar"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AdresarDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AdresarRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AdresarRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AdresarRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
