Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSSifarnikRobeKomintent
    Inherits Global.System.Data.DataSet

    Private tableSifarnikRobe As SifarnikRobeDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSSifarnikRobeKomintent"
        Me.tableSifarnikRobe = New SifarnikRobeDataTable()
        MyBase.Tables.Add(Me.tableSifarnikRobe)
    End Sub

    Public ReadOnly Property SifarnikRobe() As SifarnikRobeDataTable
        Get
            Return Me.tableSifarnikRobe
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SifarnikRobeDataTable
        Inherits Global.System.Data.TypedTableBase(Of SifarnikRobeRow)

        Private columnRobaID As Global.System.Data.DataColumn

        Private columnPIB As Global.System.Data.DataColumn

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SifarnikRobe"
            Me.columnRobaID = New Global.System.Data.DataColumn("RobaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRobaID)
            Me.columnPIB = New Global.System.Data.DataColumn("PIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIB)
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As SifarnikRobeRow
            Get
                Return CType(Me.Rows(index),SifarnikRobeRow)
            End Get
        End Property

        Public Function NewSifarnikRobeRow() As SifarnikRobeRow
            Return CType(Me.NewRow,SifarnikRobeRow)
        End Function

        Public Sub AddSifarnikRobeRow(ByVal row As SifarnikRobeRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SifarnikRobeDataTable()
        End Function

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

        Private tableSifarnikRobe As SifarnikRobeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSifarnikRobe = CType(Me.Table,SifarnikRobeDataTable)
        End Sub

        Public Property RobaID() As Integer
            Get
                Return CType(Me(Me.tableSifarnikRobe.RobaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSifarnikRobe.RobaIDColumn) = value
            End Set
        End Property

        Public Property PIB() As String
            Get
                Return CType(Me(Me.tableSifarnikRobe.PIBColumn),String)
            End Get
            Set
                Me(Me.tableSifarnikRobe.PIBColumn) = value
            End Set
        End Property

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableSifarnikRobe.SifraColumn),String)
            End Get
            Set
                Me(Me.tableSifarnikRobe.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableSifarnikRobe.NazivColumn),String)
            End Get
            Set
                Me(Me.tableSifarnikRobe.NazivColumn) = value
            End Set
        End Property

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tableSifarnikRobe.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tableSifarnikRobe.TarifnaOznakaColumn) = value
            End Set
        End Property

    End Class

End Class
