' Builds a typed DataSet of three typed tables: PosaoVrsta, PosaoPodvrsta and PosaoPostupak.
' InitClass creates them and adds them to Tables in that order, so their indexes in Tables are 0,
' 1 and 2. Each property returns the instance that was registered. Each table's overrides route
' row creation, cloning and row arrays to its own row class. No columns and no relations between
' the three tables are declared.
Option Strict Off
Option Explicit On

'''<summary>
'''The kinds of job, their sub-kinds and the procedures of each sub-kind. Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSPosao
    Inherits Global.System.Data.DataSet

    Private tablePosaoVrsta As PosaoVrstaDataTable

    Private tablePosaoPodvrsta As PosaoPodvrstaDataTable

    Private tablePosaoPostupak As PosaoPostupakDataTable

    ''' <summary>
    ''' BeginInit and EndInit bracket InitClass so the three tables are added as part of one
    ''' initialization of the set.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property PosaoVrsta() As PosaoVrstaDataTable
        Get
            Return Me.tablePosaoVrsta
        End Get
    End Property

    Public ReadOnly Property PosaoPodvrsta() As PosaoPodvrstaDataTable
        Get
            Return Me.tablePosaoPodvrsta
        End Get
    End Property

    Public ReadOnly Property PosaoPostupak() As PosaoPostupakDataTable
        Get
            Return Me.tablePosaoPostupak
        End Get
    End Property

    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written with GetXml or
        ' WriteXml.
        Me.DataSetName = "DSPosao"
        ' The table names must differ, because Tables.Add raises DuplicateNameException for a
        ' second table with a name already in the set.
        Me.tablePosaoVrsta = New PosaoVrstaDataTable()
        MyBase.Tables.Add(Me.tablePosaoVrsta)
        Me.tablePosaoPodvrsta = New PosaoPodvrstaDataTable()
        MyBase.Tables.Add(Me.tablePosaoPodvrsta)
        Me.tablePosaoPostupak = New PosaoPostupakDataTable()
        MyBase.Tables.Add(Me.tablePosaoPostupak)
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PosaoVrstaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PosaoVrstaRow)

        ''' <summary>
        ''' Starts with no columns, so reading a cell by column name before data is loaded raises
        ''' ArgumentException.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PosaoVrsta"
        End Sub

        ''' <summary>
        ''' Clone and Copy create the new table through this, which keeps a copy typed as
        ''' PosaoVrstaDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PosaoVrstaDataTable()
        End Function

        ''' <summary>
        ''' NewRow and loaded rows both go through here, so each row in the table is a
        ''' PosaoVrstaRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosaoVrstaRow(builder)
        End Function

        ''' <summary>
        ''' The table uses this type when it allocates arrays of its rows, for example for Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosaoVrstaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PosaoVrstaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so outside code gets rows from the table's NewRow rather than calling this
        ''' directly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PosaoPodvrstaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PosaoPodvrstaRow)

        ''' <summary>
        ''' Same pattern as PosaoVrstaDataTable; only the table name and the row class differ.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PosaoPodvrsta"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PosaoPodvrstaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosaoPodvrstaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosaoPodvrstaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PosaoPodvrstaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PosaoPostupakDataTable
        Inherits Global.System.Data.TypedTableBase(Of PosaoPostupakRow)

        ''' <summary>
        ''' Same pattern again, producing PosaoPostupakRow rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PosaoPostupak"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PosaoPostupakDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosaoPostupakRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosaoPostupakRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PosaoPostupakRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
