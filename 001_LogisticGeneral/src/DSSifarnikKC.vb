' Builds a typed DataSet with one typed table whose six columns are declared in its constructor.
' Its row class adds a typed RobaID property over the untyped indexer. InitClass creates and
' registers the table between BeginInit and EndInit, and the read-only property returns it. The
' table's overrides build each row as a SifarnikKCRow, so RobaID is available on every row the
' table holds.
Option Strict Off
Option Explicit On

'''<summary>
'''The KC goods code list of a client and procedure (table SifarnikKC). A save reads these columns, so they are declared.
'''</summary>
Partial Public Class DSSifarnikKC
    Inherits Global.System.Data.DataSet

    Private tableSifarnikKC As SifarnikKCDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property SifarnikKC() As SifarnikKCDataTable
        Get
            Return Me.tableSifarnikKC
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSSifarnikKC"
        Me.tableSifarnikKC = New SifarnikKCDataTable()
        MyBase.Tables.Add(Me.tableSifarnikKC)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SifarnikKCDataTable
        Inherits Global.System.Data.TypedTableBase(Of SifarnikKCRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "SifarnikKC"
            ' Only RobaID is Integer; the other five columns are String. None sets AllowDBNull or
            ' a default, so a new row holds DBNull in each column until it is assigned.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RobaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PIB", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Postupak", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Sifra", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        ''' <summary>
        ''' Clone and Copy build the new table here, keeping it a SifarnikKCDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SifarnikKCDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SifarnikKCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SifarnikKCRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SifarnikKCRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Reads and writes the RobaID cell by column name. If a new row never had RobaID set, the
        ''' cell is DBNull and CType throws InvalidCastException. IsNull("RobaID") tells beforehand
        ''' whether the read will succeed.
        ''' </summary>
        Public Property RobaID() As Integer
            Get
                Return CType(Me("RobaID"), Integer)
            End Get
            Set
                Me("RobaID") = value
            End Set
        End Property
    End Class

End Class
