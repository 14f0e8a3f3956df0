Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSSifarnikKC
    Inherits Global.System.Data.DataSet

    Private tableSifarnikKC As SifarnikKCDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSSifarnikKC"
        Me.tableSifarnikKC = New SifarnikKCDataTable()
        MyBase.Tables.Add(Me.tableSifarnikKC)
    End Sub

    Public ReadOnly Property SifarnikKC() As SifarnikKCDataTable
        Get
            Return Me.tableSifarnikKC
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SifarnikKCDataTable
        Inherits Global.System.Data.TypedTableBase(Of SifarnikKCRow)

        Private columnRobaID As Global.System.Data.DataColumn

        Private columnPIB As Global.System.Data.DataColumn

        Private columnPostupak As Global.System.Data.DataColumn

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SifarnikKC"
            Me.columnRobaID = New Global.System.Data.DataColumn("RobaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRobaID)
            Me.columnPIB = New Global.System.Data.DataColumn("PIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIB)
            Me.columnPostupak = New Global.System.Data.DataColumn("Postupak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostupak)
            Me.columnSifra = New Global.System.Data.DataColumn("Sifra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifra)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
        End Sub

        Public ReadOnly Property RobaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRobaID
            End Get
        End Property

        Public ReadOnly Property PIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIB
            End Get
        End Property

        Public ReadOnly Property PostupakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostupak
            End Get
        End Property

        Public ReadOnly Property SifraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifra
            End Get
        End Property

        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property

        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SifarnikKCRow
            Get
                Return CType(Me.Rows(index),SifarnikKCRow)
            End Get
        End Property

        Public Function NewSifarnikKCRow() As SifarnikKCRow
            Return CType(Me.NewRow,SifarnikKCRow)
        End Function

        Public Sub AddSifarnikKCRow(ByVal row As SifarnikKCRow)
            Me.Rows.Add(row)
        End Sub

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

        Private tableSifarnikKC As SifarnikKCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSifarnikKC = CType(Me.Table,SifarnikKCDataTable)
        End Sub

        Public Property RobaID() As Integer
            Get
                Return CType(Me(Me.tableSifarnikKC.RobaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSifarnikKC.RobaIDColumn) = value
            End Set
        End Property

        Public Property PIB() As String
            Get
                Return CType(Me(Me.tableSifarnikKC.PIBColumn),String)
            End Get
            Set
                Me(Me.tableSifarnikKC.PIBColumn) = value
            End Set
        End Property

        Public Property Postupak() As String
            Get
                Return CType(Me(Me.tableSifarnikKC.PostupakColumn),String)
            End Get
            Set
                Me(Me.tableSifarnikKC.PostupakColumn) = value
            End Set
        End Property

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableSifarnikKC.SifraColumn),String)
            End Get
            Set
                Me(Me.tableSifarnikKC.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableSifarnikKC.NazivColumn),String)
            End Get
            Set
                Me(Me.tableSifarnikKC.NazivColumn) = value
            End Set
        End Property

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tableSifarnikKC.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tableSifarnikKC.TarifnaOznakaColumn) = value
            End Set
        End Property

    End Class

End Class
