' Builds a typed DataSet with one typed table whose five columns are declared in its constructor.
' Its row class adds a typed RobaID property. InitClass registers the table between BeginInit and
' EndInit, and the property returns it. The overrides make every row a SifarnikRobeRow.
Option Strict Off
Option Explicit On

'''<summary>
'''The goods code list of a client (table SifarnikRobe). A save reads these columns, so they are declared.
'''</summary>
Partial Public Class DSSifarnikRobeKomintent
    Inherits Global.System.Data.DataSet

    Private tableSifarnikRobe As SifarnikRobeDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property SifarnikRobe() As SifarnikRobeDataTable
        Get
            Return Me.tableSifarnikRobe
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSSifarnikRobeKomintent"
        Me.tableSifarnikRobe = New SifarnikRobeDataTable()
        MyBase.Tables.Add(Me.tableSifarnikRobe)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SifarnikRobeDataTable
        Inherits Global.System.Data.TypedTableBase(Of SifarnikRobeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "SifarnikRobe"
            ' RobaID is the only Integer column; PIB, Sifra, Naziv and TarifnaOznaka are String.
            ' All five allow DBNull, which a new row holds until each column is set.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RobaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PIB", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Sifra", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SifarnikRobeDataTable()
        End Function

        ''' <summary>
        ''' Each row, whether from NewRow or from loading, is built here as a SifarnikRobeRow, so
        ''' the RobaID property is on all of them.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SifarnikRobeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SifarnikRobeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SifarnikRobeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Typed access to the RobaID cell by column name. For example, a row created with NewRow
        ''' and given only Naziv still has DBNull in RobaID, so the getter's CType throws
        ''' InvalidCastException. IsNull("RobaID") shows beforehand whether the read will succeed.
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
