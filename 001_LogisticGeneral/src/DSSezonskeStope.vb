Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSSezonskeStope
    Inherits Global.System.Data.DataSet

    Private tableSezonskeStope As SezonskeStopeDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSSezonskeStope"
        Me.tableSezonskeStope = New SezonskeStopeDataTable()
        MyBase.Tables.Add(Me.tableSezonskeStope)
    End Sub

    Public ReadOnly Property SezonskeStope() As SezonskeStopeDataTable
        Get
            Return Me.tableSezonskeStope
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SezonskeStopeDataTable
        Inherits Global.System.Data.TypedTableBase(Of SezonskeStopeRow)

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnSezonskaStopa As Global.System.Data.DataColumn

        Private columnSStpDatumOD As Global.System.Data.DataColumn

        Private columnSStpDatumDO As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SezonskeStope"
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnSezonskaStopa = New Global.System.Data.DataColumn("SezonskaStopa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSezonskaStopa)
            Me.columnSStpDatumOD = New Global.System.Data.DataColumn("SStpDatumOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSStpDatumOD)
            Me.columnSStpDatumDO = New Global.System.Data.DataColumn("SStpDatumDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSStpDatumDO)
        End Sub

        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property

        Public ReadOnly Property SezonskaStopaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSezonskaStopa
            End Get
        End Property

        Public ReadOnly Property SStpDatumODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSStpDatumOD
            End Get
        End Property

        Public ReadOnly Property SStpDatumDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSStpDatumDO
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SezonskeStopeRow
            Get
                Return CType(Me.Rows(index),SezonskeStopeRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SezonskeStopeDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SezonskeStopeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SezonskeStopeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SezonskeStopeRow
        Inherits Global.System.Data.DataRow

        Private tableSezonskeStope As SezonskeStopeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSezonskeStope = CType(Me.Table,SezonskeStopeDataTable)
        End Sub

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tableSezonskeStope.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tableSezonskeStope.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property SezonskaStopa() As Decimal
            Get
                Return CType(Me(Me.tableSezonskeStope.SezonskaStopaColumn),Decimal)
            End Get
            Set
                Me(Me.tableSezonskeStope.SezonskaStopaColumn) = value
            End Set
        End Property

        Public Property SStpDatumOD() As String
            Get
                Return CType(Me(Me.tableSezonskeStope.SStpDatumODColumn),String)
            End Get
            Set
                Me(Me.tableSezonskeStope.SStpDatumODColumn) = value
            End Set
        End Property

        Public Property SStpDatumDO() As String
            Get
                Return CType(Me(Me.tableSezonskeStope.SStpDatumDOColumn),String)
            End Get
            Set
                Me(Me.tableSezonskeStope.SStpDatumDOColumn) = value
            End Set
        End Property

    End Class

End Class
