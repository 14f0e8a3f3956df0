Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSPodesavanjeStampa
    Inherits Global.System.Data.DataSet

    Private tablePodesavanjeStampa As PodesavanjeStampaDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSPodesavanjeStampa"
        Me.tablePodesavanjeStampa = New PodesavanjeStampaDataTable()
        MyBase.Tables.Add(Me.tablePodesavanjeStampa)
    End Sub

    Public ReadOnly Property PodesavanjeStampa() As PodesavanjeStampaDataTable
        Get
            Return Me.tablePodesavanjeStampa
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PodesavanjeStampaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PodesavanjeStampaRow)

        Private columnPodesavanjeID As Global.System.Data.DataColumn

        Private columnObrazacID As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Private columnStampac As Global.System.Data.DataColumn

        Private columnKorisnik As Global.System.Data.DataColumn

        Private columnPodrazumevano As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PodesavanjeStampa"
            Me.columnPodesavanjeID = New Global.System.Data.DataColumn("PodesavanjeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodesavanjeID)
            Me.columnObrazacID = New Global.System.Data.DataColumn("ObrazacID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObrazacID)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnStampac = New Global.System.Data.DataColumn("Stampac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampac)
            Me.columnKorisnik = New Global.System.Data.DataColumn("Korisnik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorisnik)
            Me.columnPodrazumevano = New Global.System.Data.DataColumn("Podrazumevano", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodrazumevano)
        End Sub

        Public ReadOnly Property PodesavanjeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodesavanjeID
            End Get
        End Property

        Public ReadOnly Property ObrazacIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObrazacID
            End Get
        End Property

        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property

        Public ReadOnly Property StampacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStampac
            End Get
        End Property

        Public ReadOnly Property KorisnikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorisnik
            End Get
        End Property

        Public ReadOnly Property PodrazumevanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodrazumevano
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PodesavanjeStampaRow
            Get
                Return CType(Me.Rows(index),PodesavanjeStampaRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PodesavanjeStampaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PodesavanjeStampaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PodesavanjeStampaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PodesavanjeStampaRow
        Inherits Global.System.Data.DataRow

        Private tablePodesavanjeStampa As PodesavanjeStampaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePodesavanjeStampa = CType(Me.Table,PodesavanjeStampaDataTable)
        End Sub

        Public Property PodesavanjeID() As Integer
            Get
                Return CType(Me(Me.tablePodesavanjeStampa.PodesavanjeIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePodesavanjeStampa.PodesavanjeIDColumn) = value
            End Set
        End Property

        Public Property ObrazacID() As Integer
            Get
                Return CType(Me(Me.tablePodesavanjeStampa.ObrazacIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePodesavanjeStampa.ObrazacIDColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tablePodesavanjeStampa.NazivColumn),String)
            End Get
            Set
                Me(Me.tablePodesavanjeStampa.NazivColumn) = value
            End Set
        End Property

        Public Property Stampac() As String
            Get
                Return CType(Me(Me.tablePodesavanjeStampa.StampacColumn),String)
            End Get
            Set
                Me(Me.tablePodesavanjeStampa.StampacColumn) = value
            End Set
        End Property

        Public Property Korisnik() As String
            Get
                Return CType(Me(Me.tablePodesavanjeStampa.KorisnikColumn),String)
            End Get
            Set
                Me(Me.tablePodesavanjeStampa.KorisnikColumn) = value
            End Set
        End Property

        Public Property Podrazumevano() As Boolean
            Get
                Return CType(Me(Me.tablePodesavanjeStampa.PodrazumevanoColumn),Boolean)
            End Get
            Set
                Me(Me.tablePodesavanjeStampa.PodrazumevanoColumn) = value
            End Set
        End Property

    End Class

End Class
