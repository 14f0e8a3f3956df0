Option Strict Off
Option Explicit On

'''<summary>
'''A contract with its org units, kinds of service, prices and agreed interest as it is exchanged with the ERP.
'''</summary>
Partial Public Class DSUgovorERP
    Inherits Global.System.Data.DataSet

    Private tableUgovor As UgovorDataTable

    Private tableUgovor_OrgJed As Ugovor_OrgJedDataTable

    Private tableUgovor_VrstaUsluge As Ugovor_VrstaUslugeDataTable

    Private tableUgovorCene As UgovorCeneDataTable

    Private tableUgovorenaKamata As UgovorenaKamataDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Ugovor() As UgovorDataTable
        Get
            Return Me.tableUgovor
        End Get
    End Property

    Public ReadOnly Property Ugovor_OrgJed() As Ugovor_OrgJedDataTable
        Get
            Return Me.tableUgovor_OrgJed
        End Get
    End Property

    Public ReadOnly Property Ugovor_VrstaUsluge() As Ugovor_VrstaUslugeDataTable
        Get
            Return Me.tableUgovor_VrstaUsluge
        End Get
    End Property

    Public ReadOnly Property UgovorCene() As UgovorCeneDataTable
        Get
            Return Me.tableUgovorCene
        End Get
    End Property

    Public ReadOnly Property UgovorenaKamata() As UgovorenaKamataDataTable
        Get
            Return Me.tableUgovorenaKamata
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DSUgovorERP"
        Me.tableUgovor = New UgovorDataTable()
        MyBase.Tables.Add(Me.tableUgovor)
        Me.tableUgovor_OrgJed = New Ugovor_OrgJedDataTable()
        MyBase.Tables.Add(Me.tableUgovor_OrgJed)
        Me.tableUgovor_VrstaUsluge = New Ugovor_VrstaUslugeDataTable()
        MyBase.Tables.Add(Me.tableUgovor_VrstaUsluge)
        Me.tableUgovorCene = New UgovorCeneDataTable()
        MyBase.Tables.Add(Me.tableUgovorCene)
        Me.tableUgovorenaKamata = New UgovorenaKamataDataTable()
        MyBase.Tables.Add(Me.tableUgovorenaKamata)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class UgovorDataTable
        Inherits Global.System.Data.TypedTableBase(Of UgovorRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Ugovor"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("UgovorID", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BrojUgovora", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PIB", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("KomintentNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TipUgovoraID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TipNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DatumPotpisivanja", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RokUsluga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RokCarina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("StatusID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RokFinansiranja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("IznosFinansiranja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NacinPlacanjaID", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NacinPlacanjaNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DepSredstva", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RBAneks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DatumVazenja", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("AneksUgovoraID", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("OrgJedID", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("OrgJedNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Granicni", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DelvBr", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("KomintentAdresa", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("KomintentMesto", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UgovorDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UgovorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UgovorRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UgovorRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Ugovor_OrgJedDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ugovor_OrgJedRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Ugovor_OrgJed"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("UgovorID", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("OrgJedID", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NazivOrgJed", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MestoOrgJed", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NosilacPosla", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ugovor_OrgJedDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ugovor_OrgJedRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ugovor_OrgJedRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Ugovor_OrgJedRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Ugovor_VrstaUslugeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ugovor_VrstaUslugeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Ugovor_VrstaUsluge"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("UgovorID", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("VrstaUslugeID", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("VrstaUslugeNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ugovor_VrstaUslugeDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ugovor_VrstaUslugeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ugovor_VrstaUslugeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Ugovor_VrstaUslugeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class UgovorCeneDataTable
        Inherits Global.System.Data.TypedTableBase(Of UgovorCeneRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "UgovorCene"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("UgovorID", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SifraUsluge", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NazivUsluge", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Iznos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UgovorCeneDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UgovorCeneRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UgovorCeneRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UgovorCeneRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class UgovorenaKamataDataTable
        Inherits Global.System.Data.TypedTableBase(Of UgovorenaKamataRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "UgovorenaKamata"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("UgovorID", GetType(Long), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("OD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Iznos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UgovorenaKamataDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UgovorenaKamataRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UgovorenaKamataRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UgovorenaKamataRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
