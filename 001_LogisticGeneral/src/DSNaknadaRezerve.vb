' Wraps a one-table dataset for "NaknadaRezerve". The dataset constructor creates the typed table
' between BeginInit and EndInit and adds it to Tables, and the table sets its name but no columns.
' Its overrides tie NewRow, Clone and the reported row type to NaknadaRezerveRow and
' NaknadaRezerveDataTable.
Option Strict Off
Option Explicit On

'''<summary>
'''The reserves fee per tariff number (table NaknadaRezerve). Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSNaknadaRezerve
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Assigned in InitClass and not replaced afterwards, so the NaknadaRezerve property hands back
    ''' the table stored in Tables.
    ''' </summary>
    Private tableNaknadaRezerve As NaknadaRezerveDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property NaknadaRezerve() As NaknadaRezerveDataTable
        Get
            Return Me.tableNaknadaRezerve
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSNaknadaRezerve"
        Me.tableNaknadaRezerve = New NaknadaRezerveDataTable()
        MyBase.Tables.Add(Me.tableNaknadaRezerve)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NaknadaRezerveDataTable
        Inherits Global.System.Data.TypedTableBase(Of NaknadaRezerveRow)

        ''' <summary>
        ''' TableName is set before any rows exist; it is the name under which the dataset's Tables
        ''' collection finds this table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "NaknadaRezerve"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NaknadaRezerveDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NaknadaRezerveRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NaknadaRezerveRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NaknadaRezerveRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
