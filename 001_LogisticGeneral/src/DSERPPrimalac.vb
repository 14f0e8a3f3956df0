' Defines a DataSet with one table, ERPPrimalac, whose four columns are declared up front:
' OrgJedID, BrojDokumenta, VrstaDokumentaID and Status. The row class exposes no properties of its
' own, so values are read and written through the DataRow indexer by column name. The constructor
' runs InitClass between BeginInit and EndInit, and the ERPPrimalac property returns that single
' table.
Option Strict Off
Option Explicit On

'''<summary>
'''The org units that a document or an order goes to through the ERP, and whether it has been handed over to them.
'''</summary>
Partial Public Class DSERPPrimalac
    Inherits Global.System.Data.DataSet

    Private tableERPPrimalac As ERPPrimalacDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property ERPPrimalac() As ERPPrimalacDataTable
        Get
            Return Me.tableERPPrimalac
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSERPPrimalac"
        Me.tableERPPrimalac = New ERPPrimalacDataTable()
        MyBase.Tables.Add(Me.tableERPPrimalac)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ERPPrimalacDataTable
        Inherits Global.System.Data.TypedTableBase(Of ERPPrimalacRow)

        Public Sub New()
            MyBase.New
            ' The ordinals are OrgJedID 0, BrojDokumenta 1, VrstaDokumentaID 2 and Status 3. No
            ' references to the columns are kept, so callers look them up by name, and the column
            ' collection matches names without regard to case.
            Me.TableName = "ERPPrimalac"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("OrgJedID", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BrojDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("VrstaDokumentaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            ' Status is Boolean and allows DBNull, so a row can hold True, False or no value yet;
            ' code reading it has to handle the DBNull case.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Status", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ERPPrimalacDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ERPPrimalacRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ERPPrimalacRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ERPPrimalacRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
