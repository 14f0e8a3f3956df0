Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSPPDazbine
    Inherits Global.System.Data.DataSet

    Private tablePPDazbine As PPDazbineDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSPPDazbine"
        Me.tablePPDazbine = New PPDazbineDataTable()
        MyBase.Tables.Add(Me.tablePPDazbine)
    End Sub

    Public ReadOnly Property PPDazbine() As PPDazbineDataTable
        Get
            Return Me.tablePPDazbine
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PPDazbineDataTable
        Inherits Global.System.Data.TypedTableBase(Of PPDazbineRow)

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnPPDazbina As Global.System.Data.DataColumn

        Private columnPPJM As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PPDazbine"
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As PPDazbineRow
            Get
                Return CType(Me.Rows(index),PPDazbineRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PPDazbineDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PPDazbineRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PPDazbineRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PPDazbineRow
        Inherits Global.System.Data.DataRow

        Private tablePPDazbine As PPDazbineDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePPDazbine = CType(Me.Table,PPDazbineDataTable)
        End Sub

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tablePPDazbine.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tablePPDazbine.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property PPDazbina() As Decimal
            Get
                Return CType(Me(Me.tablePPDazbine.PPDazbinaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePPDazbine.PPDazbinaColumn) = value
            End Set
        End Property

        Public Property PPJM() As String
            Get
                Return CType(Me(Me.tablePPDazbine.PPJMColumn),String)
            End Get
            Set
                Me(Me.tablePPDazbine.PPJMColumn) = value
            End Set
        End Property

    End Class

End Class
