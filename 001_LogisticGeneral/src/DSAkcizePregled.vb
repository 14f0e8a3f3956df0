Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSAkcizePregled
    Inherits Global.System.Data.DataSet

    Private tableAkcizePregled As AkcizePregledDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSAkcizePregled"
        Me.tableAkcizePregled = New AkcizePregledDataTable()
        MyBase.Tables.Add(Me.tableAkcizePregled)
    End Sub

    Public ReadOnly Property AkcizePregled() As AkcizePregledDataTable
        Get
            Return Me.tableAkcizePregled
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AkcizePregledDataTable
        Inherits Global.System.Data.TypedTableBase(Of AkcizePregledRow)

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnNaimenovanje As Global.System.Data.DataColumn

        Private columnSifraAkciza As Global.System.Data.DataColumn

        Private columnAkcizaIznos As Global.System.Data.DataColumn

        Private columnAkcizaJM As Global.System.Data.DataColumn

        Private columnAkcizaProcenat As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "AkcizePregled"
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnNaimenovanje = New Global.System.Data.DataColumn("Naimenovanje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaimenovanje)
            Me.columnSifraAkciza = New Global.System.Data.DataColumn("SifraAkciza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifraAkciza)
            Me.columnAkcizaIznos = New Global.System.Data.DataColumn("AkcizaIznos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkcizaIznos)
            Me.columnAkcizaJM = New Global.System.Data.DataColumn("AkcizaJM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkcizaJM)
            Me.columnAkcizaProcenat = New Global.System.Data.DataColumn("AkcizaProcenat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkcizaProcenat)
        End Sub

        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property

        Public ReadOnly Property NaimenovanjeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaimenovanje
            End Get
        End Property

        Public ReadOnly Property SifraAkcizaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifraAkciza
            End Get
        End Property

        Public ReadOnly Property AkcizaIznosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAkcizaIznos
            End Get
        End Property

        Public ReadOnly Property AkcizaJMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAkcizaJM
            End Get
        End Property

        Public ReadOnly Property AkcizaProcenatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAkcizaProcenat
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As AkcizePregledRow
            Get
                Return CType(Me.Rows(index),AkcizePregledRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AkcizePregledDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AkcizePregledRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AkcizePregledRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AkcizePregledRow
        Inherits Global.System.Data.DataRow

        Private tableAkcizePregled As AkcizePregledDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAkcizePregled = CType(Me.Table,AkcizePregledDataTable)
        End Sub

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tableAkcizePregled.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tableAkcizePregled.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property Naimenovanje() As String
            Get
                Return CType(Me(Me.tableAkcizePregled.NaimenovanjeColumn),String)
            End Get
            Set
                Me(Me.tableAkcizePregled.NaimenovanjeColumn) = value
            End Set
        End Property

        Public Property SifraAkciza() As String
            Get
                Return CType(Me(Me.tableAkcizePregled.SifraAkcizaColumn),String)
            End Get
            Set
                Me(Me.tableAkcizePregled.SifraAkcizaColumn) = value
            End Set
        End Property

        Public Property AkcizaIznos() As Decimal
            Get
                Return CType(Me(Me.tableAkcizePregled.AkcizaIznosColumn),Decimal)
            End Get
            Set
                Me(Me.tableAkcizePregled.AkcizaIznosColumn) = value
            End Set
        End Property

        Public Property AkcizaJM() As String
            Get
                Return CType(Me(Me.tableAkcizePregled.AkcizaJMColumn),String)
            End Get
            Set
                Me(Me.tableAkcizePregled.AkcizaJMColumn) = value
            End Set
        End Property

        Public Property AkcizaProcenat() As Decimal
            Get
                Return CType(Me(Me.tableAkcizePregled.AkcizaProcenatColumn),Decimal)
            End Get
            Set
                Me(Me.tableAkcizePregled.AkcizaProcenatColumn) = value
            End Set
        End Property

    End Class

End Class
