Option Strict Off
Option Explicit On

'''<summary>
'''A clearance order with its items as it is exchanged with the ERP.
'''</summary>
Partial Public Class DSNalogCarinjenjeERP
    Inherits Global.System.Data.DataSet

    Private tableNalogCarinjenje As NalogCarinjenjeDataTable

    Private tableNalogCarinjenjeStavka As NalogCarinjenjeStavkaDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property NalogCarinjenje() As NalogCarinjenjeDataTable
        Get
            Return Me.tableNalogCarinjenje
        End Get
    End Property

    Public ReadOnly Property NalogCarinjenjeStavka() As NalogCarinjenjeStavkaDataTable
        Get
            Return Me.tableNalogCarinjenjeStavka
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSNalogCarinjenjeERP"
        Me.tableNalogCarinjenje = New NalogCarinjenjeDataTable()
        MyBase.Tables.Add(Me.tableNalogCarinjenje)
        Me.tableNalogCarinjenjeStavka = New NalogCarinjenjeStavkaDataTable()
        MyBase.Tables.Add(Me.tableNalogCarinjenjeStavka)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NalogCarinjenjeDataTable
        Inherits Global.System.Data.TypedTableBase(Of NalogCarinjenjeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "NalogCarinjenje"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NalogID", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DatumNaloga", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("VrstaNalogaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("KomitentPIB", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("KomitentNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CarinskaIspostava", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Opis", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BrojJCI", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NalogCarinjenjeDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NalogCarinjenjeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NalogCarinjenjeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NalogCarinjenjeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NalogCarinjenjeStavkaDataTable
        Inherits Global.System.Data.TypedTableBase(Of NalogCarinjenjeStavkaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "NalogCarinjenjeStavka"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NalogID", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NazivRobe", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Kolicina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JM", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BrutoMasa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NetoMasa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Vrednost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Valuta", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ZemljaPorekla", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NalogCarinjenjeStavkaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NalogCarinjenjeStavkaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NalogCarinjenjeStavkaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NalogCarinjenjeStavkaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
