' Holds one typed table, NalogSS, with four String columns. The constructor runs InitClass between
' BeginInit and EndInit to create the table and add it to Tables, and the NalogSS property returns
' that instance. The nested table class builds its columns in its own constructor and makes every
' row it creates a NalogSSRow, which has no typed accessors, so values are reached by column name.
Option Strict Off
Option Explicit On

'''<summary>
'''The executing org unit's fields of a shipping (SS) order as they are exchanged with the ERP.
'''</summary>
Partial Public Class DSNalogSSIzvrsERP
    Inherits Global.System.Data.DataSet

    Private tableNalogSS As NalogSSDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property NalogSS() As NalogSSDataTable
        Get
            Return Me.tableNalogSS
        End Get
    End Property

    Private Sub InitClass()
        ' Both ERP shipping-order datasets name their table NalogSS, so in XML only this root
        ' element name tells the two apart.
        Me.DataSetName = "DSNalogSSIzvrsERP"
        Me.tableNalogSS = New NalogSSDataTable()
        MyBase.Tables.Add(Me.tableNalogSS)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NalogSSDataTable
        Inherits Global.System.Data.TypedTableBase(Of NalogSSRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "NalogSS"
            ' Ordinals run from 0 to 3. No column is unique or a primary key, so two rows with the
            ' same BrojNaloga are both kept.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BrojNaloga", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("IzvrsilacID", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("IzvrsilacIme", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PrimedbaIzvrsilac", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NalogSSDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NalogSSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NalogSSRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NalogSSRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
