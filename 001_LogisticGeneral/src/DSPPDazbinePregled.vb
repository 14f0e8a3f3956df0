Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSPPDazbinePregled
    Inherits Global.System.Data.DataSet

    Private tablePPDazbinePregled As PPDazbinePregledDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSPPDazbinePregled"
        Me.tablePPDazbinePregled = New PPDazbinePregledDataTable()
        MyBase.Tables.Add(Me.tablePPDazbinePregled)
    End Sub

    Public ReadOnly Property PPDazbinePregled() As PPDazbinePregledDataTable
        Get
            Return Me.tablePPDazbinePregled
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PPDazbinePregledDataTable
        Inherits Global.System.Data.TypedTableBase(Of PPDazbinePregledRow)

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnNaimenovanje As Global.System.Data.DataColumn

        Private columnPPDazbina As Global.System.Data.DataColumn

        Private columnPPJM As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PPDazbinePregled"
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnNaimenovanje = New Global.System.Data.DataColumn("Naimenovanje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaimenovanje)
            Me.columnPPDazbina = New Global.System.Data.DataColumn("PPDazbina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPDazbina)
            Me.columnPPJM = New Global.System.Data.DataColumn("PPJM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPJM)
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

        Public ReadOnly Property PPDazbinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPDazbina
            End Get
        End Property

        Public ReadOnly Property PPJMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPJM
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PPDazbinePregledRow
            Get
                Return CType(Me.Rows(index),PPDazbinePregledRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PPDazbinePregledDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PPDazbinePregledRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PPDazbinePregledRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PPDazbinePregledRow
        Inherits Global.System.Data.DataRow

        Private tablePPDazbinePregled As PPDazbinePregledDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePPDazbinePregled = CType(Me.Table,PPDazbinePregledDataTable)
        End Sub

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tablePPDazbinePregled.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tablePPDazbinePregled.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property Naimenovanje() As String
            Get
                Return CType(Me(Me.tablePPDazbinePregled.NaimenovanjeColumn),String)
            End Get
            Set
                Me(Me.tablePPDazbinePregled.NaimenovanjeColumn) = value
            End Set
        End Property

        Public Property PPDazbina() As Decimal
            Get
                Return CType(Me(Me.tablePPDazbinePregled.PPDazbinaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePPDazbinePregled.PPDazbinaColumn) = value
            End Set
        End Property

        Public Property PPJM() As String
            Get
                Return CType(Me(Me.tablePPDazbinePregled.PPJMColumn),String)
            End Get
            Set
                Me(Me.tablePPDazbinePregled.PPJMColumn) = value
            End Set
        End Property

    End Class

End Class
