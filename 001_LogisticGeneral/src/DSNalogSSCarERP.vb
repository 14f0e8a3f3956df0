' Holds one typed table, NalogSS, whose fixed list of 24 columns is built in the table's own
' constructor, so even an empty dataset already carries the schema that rows and XML are matched
' against. The constructor runs InitClass between BeginInit and EndInit, InitClass creates the
' table and registers it in Tables, and the NalogSS property returns that same instance. The
' table's overrides make every row it creates a NalogSSRow. That row class has no typed field
' accessors, so values are read and written through the DataRow indexer by column name.
Option Strict Off
Option Explicit On

'''<summary>
'''The customs org unit's fields of a shipping (SS) order as they are exchanged with the ERP.
'''</summary>
Partial Public Class DSNalogSSCarERP
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Only InitClass assigns this field, so NalogSS always returns the table registered in this
    ''' dataset's Tables collection.
    ''' </summary>
    Private tableNalogSS As NalogSSDataTable

    Public Sub New()
        MyBase.New
        ' InitClass must run here, inside the initialization bracket and before any caller can
        ' reach NalogSS, or the property would return Nothing.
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
        ' DataSetName becomes the root element name when the dataset is written as XML, so
        ' changing it changes the XML document's root.
        Me.DataSetName = "DSNalogSSCarERP"
        Me.tableNalogSS = New NalogSSDataTable()
        ' Adding the table to Tables sets its DataSet to this instance. A table can belong to only
        ' one dataset at a time.
        MyBase.Tables.Add(Me.tableNalogSS)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NalogSSDataTable
        Inherits Global.System.Data.TypedTableBase(Of NalogSSRow)

        Public Sub New()
            MyBase.New
            ' TableName is the element name each row gets in XML, and the name by which the table
            ' is found in Tables("NalogSS").
            Me.TableName = "NalogSS"
            ' Ordinals follow the order of adding, from 0 for BrojNaloga to 23 for BrojJCI. Each
            ' column allows DBNull and has no default, so a new row starts with DBNull in every
            ' column.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BrojNaloga", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ReferentCarID", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ReferentCarIme", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Kontrolnik", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PrimedbaCR", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' Postupak is the only Integer column here. Through the indexer, "3" is converted and
            ' stored as 3, while a non-numeric string throws and nothing is stored.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Postupak", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PrethIsprava1", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PrethIsprava2", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PrethIsprava3", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PrethIsprava4", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PrethIsprava5", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SifraGaran", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PIBGaran", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CIGaran", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BrojGaran", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GodinaGaran", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NamenaUvoza", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("VrstaSTP", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Skladiste1", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Skladiste2", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Skladiste3", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Skladiste4", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BrojJCI", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        ''' <summary>
        ''' DataTable.Clone and Copy call this to create the new table, so a clone is a
        ''' NalogSSDataTable rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NalogSSDataTable()
        End Function

        ''' <summary>
        ''' Every row the table creates, whether by NewRow or while loading data, is built here,
        ''' which is why any row in it can be cast to NalogSSRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NalogSSRow(builder)
        End Function

        ''' <summary>
        ''' The base DataTable uses this type when it creates row arrays, for example the results of
        ''' Select.
        ''' </summary>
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
