Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracijaERP
    Inherits Global.System.Data.DataSet
    
    '''<summary>Represents the strongly named DataTable class.</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DeklaracijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeklaracijaRow)
        
        Private columnBrojDokumenta As Global.System.Data.DataColumn
        
        Private columnBrojOriginalDokumenta As Global.System.Data.DataColumn
        
        Private columnOrgJedID As Global.System.Data.DataColumn
        
        Private columnKorisnikID As Global.System.Data.DataColumn
        
        Private columnTipDokumenta As Global.System.Data.DataColumn
        
        Private columnEPDStatus As Global.System.Data.DataColumn
        
        Private columnEPDUpdate As Global.System.Data.DataColumn
        
        Private columnERPStatus As Global.System.Data.DataColumn
        
        Private columnVrstaDokumentaID As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnDatum2 As Global.System.Data.DataColumn
        
        Private columnPozicija As Global.System.Data.DataColumn
        
        Private columnOpis As Global.System.Data.DataColumn
        
        Private columnPostupak As Global.System.Data.DataColumn
        
        Private columnSpecifikacijaVozila As Global.System.Data.DataColumn
        
        Private columnSpisakPosiljke As Global.System.Data.DataColumn
        
        Private columnNapomena As Global.System.Data.DataColumn
        
        Private columnCarinskaOznaka As Global.System.Data.DataColumn
        
        Private columnRUB1P1 As Global.System.Data.DataColumn
        
        Private columnRUB1P2 As Global.System.Data.DataColumn
        
        Private columnRUB1P3 As Global.System.Data.DataColumn
        
        Private columnRUB1P4 As Global.System.Data.DataColumn
        
        Private columnRUB2P1 As Global.System.Data.DataColumn
        
        Private columnRUB2P2 As Global.System.Data.DataColumn
        
        Private columnRUB2P3 As Global.System.Data.DataColumn
        
        Private columnRUB2P4 As Global.System.Data.DataColumn
        
        Private columnRUB2P5 As Global.System.Data.DataColumn
        
        Private columnRUB3P1 As Global.System.Data.DataColumn
        
        Private columnRUB3P2 As Global.System.Data.DataColumn
        
        Private columnRUB4P1 As Global.System.Data.DataColumn
        
        Private columnRUB5P1 As Global.System.Data.DataColumn
        
        Private columnRUB6P1 As Global.System.Data.DataColumn
        
        Private columnRUB7P1 As Global.System.Data.DataColumn
        
        Private columnRUB7P2 As Global.System.Data.DataColumn
        
        Private columnRUB8P1 As Global.System.Data.DataColumn
        
        Private columnRUB8P2 As Global.System.Data.DataColumn
        
        Private columnRUB8P3 As Global.System.Data.DataColumn
        
        Private columnRUB8P4 As Global.System.Data.DataColumn
        
        Private columnRUB8P5 As Global.System.Data.DataColumn
        
        Private columnRUB9P1 As Global.System.Data.DataColumn
        
        Private columnRUB10P1 As Global.System.Data.DataColumn
        
        Private columnRUB10P2 As Global.System.Data.DataColumn
        
        Private columnRUB11P1 As Global.System.Data.DataColumn
        
        Private columnRUB12P1 As Global.System.Data.DataColumn
        
        Private columnRUB13P1 As Global.System.Data.DataColumn
        
        Private columnRUB14P1 As Global.System.Data.DataColumn
        
        Private columnRUB14P2 As Global.System.Data.DataColumn
        
        Private columnRUB14P3 As Global.System.Data.DataColumn
        
        Private columnRUB14P4 As Global.System.Data.DataColumn
        
        Private columnRUB14P5 As Global.System.Data.DataColumn
        
        Private columnRUB14PP As Global.System.Data.DataColumn
        
        Private columnRUB15P1 As Global.System.Data.DataColumn
        
        Private columnRUB15P2 As Global.System.Data.DataColumn
        
        Private columnRUB15P3 As Global.System.Data.DataColumn
        
        Private columnRUB16P1 As Global.System.Data.DataColumn
        
        Private columnRUB16P2 As Global.System.Data.DataColumn
        
        Private columnRUB17P1 As Global.System.Data.DataColumn
        
        Private columnRUB17P2 As Global.System.Data.DataColumn
        
        Private columnRUB17P3 As Global.System.Data.DataColumn
        
        Private columnRUB18P1 As Global.System.Data.DataColumn
        
        Private columnRUB18P2 As Global.System.Data.DataColumn
        
        Private columnRUB18P3 As Global.System.Data.DataColumn
        
        Private columnRUB19P1 As Global.System.Data.DataColumn
        
        Private columnRUB20P1 As Global.System.Data.DataColumn
        
        Private columnRUB20P2 As Global.System.Data.DataColumn
        
        Private columnRUB20P3 As Global.System.Data.DataColumn
        
        Private columnRUB21P1 As Global.System.Data.DataColumn
        
        Private columnRUB21P2 As Global.System.Data.DataColumn
        
        Private columnRUB21P3 As Global.System.Data.DataColumn
        
        Private columnRUB22P1 As Global.System.Data.DataColumn
        
        Private columnRUB22P2 As Global.System.Data.DataColumn
        
        Private columnRUB23P1 As Global.System.Data.DataColumn
        
        Private columnRUB24P1 As Global.System.Data.DataColumn
        
        Private columnRUB24P2 As Global.System.Data.DataColumn
        
        Private columnRUB25P1 As Global.System.Data.DataColumn
        
        Private columnRUB26P1 As Global.System.Data.DataColumn
        
        Private columnRUB27P1 As Global.System.Data.DataColumn
        
        Private columnRUB28P1 As Global.System.Data.DataColumn
        
        Private columnRUB28P2 As Global.System.Data.DataColumn
        
        Private columnRUB29P1 As Global.System.Data.DataColumn
        
        Private columnRUB30P1 As Global.System.Data.DataColumn
        
        Private columnRUB48P1 As Global.System.Data.DataColumn
        
        Private columnRUB48P2 As Global.System.Data.DataColumn
        
        Private columnRUB48P3 As Global.System.Data.DataColumn
        
        Private columnRUB48P4 As Global.System.Data.DataColumn
        
        Private columnRUB48P5 As Global.System.Data.DataColumn
        
        Private columnRUB49P1 As Global.System.Data.DataColumn
        
        Private columnRUB49P2 As Global.System.Data.DataColumn
        
        Private columnRUB49P3 As Global.System.Data.DataColumn
        
        Private columnRUB49P4 As Global.System.Data.DataColumn
        
        Private columnRUB50P1 As Global.System.Data.DataColumn
        
        Private columnRUB50P2 As Global.System.Data.DataColumn
        
        Private columnRUB50P3 As Global.System.Data.DataColumn
        
        Private columnRUB50P4 As Global.System.Data.DataColumn
        
        Private columnRUB50P5 As Global.System.Data.DataColumn
        
        Private columnRUB50P6 As Global.System.Data.DataColumn
        
        Private columnRUB51P1 As Global.System.Data.DataColumn
        
        Private columnRUB51P2 As Global.System.Data.DataColumn
        
        Private columnRUB51P3 As Global.System.Data.DataColumn
        
        Private columnRUB51P4 As Global.System.Data.DataColumn
        
        Private columnRUB51P5 As Global.System.Data.DataColumn
        
        Private columnRUB51P6 As Global.System.Data.DataColumn
        
        Private columnRUB52P1 As Global.System.Data.DataColumn
        
        Private columnRUB52P2 As Global.System.Data.DataColumn
        
        Private columnRUB52P3 As Global.System.Data.DataColumn
        
        Private columnRUB52P4 As Global.System.Data.DataColumn
        
        Private columnRUB53P1 As Global.System.Data.DataColumn
        
        Private columnRUB54P1 As Global.System.Data.DataColumn
        
        Private columnRUB54P2 As Global.System.Data.DataColumn
        
        Private columnRUB54P3 As Global.System.Data.DataColumn
        
        Private columnRUB54P4 As Global.System.Data.DataColumn
        
        Private columnRUBAP1 As Global.System.Data.DataColumn
        
        Private columnRUBAP2 As Global.System.Data.DataColumn
        
        Private columnRUBAP3 As Global.System.Data.DataColumn
        
        Private columnRUBCP1 As Global.System.Data.DataColumn
        
        Private columnRUBCP2 As Global.System.Data.DataColumn
        
        Private columnRUBCP3 As Global.System.Data.DataColumn
        
        Private columnRUBDJP1 As Global.System.Data.DataColumn
        
        Private columnRUBDJP2 As Global.System.Data.DataColumn
        
        Private columnRUBDJP3 As Global.System.Data.DataColumn
        
        Private columnRUBDJP4 As Global.System.Data.DataColumn
        
        Private columnRUBDJP5 As Global.System.Data.DataColumn
        
        Private columnRUBBP1 As Global.System.Data.DataColumn
        
        Private columnIzmena As Global.System.Data.DataColumn
        
        Private columnNAPBrojKontrolnik As Global.System.Data.DataColumn
        
        Private columnAutorizovan As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Deklaracija"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrojDokumentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojDokumenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrojOriginalDokumentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojOriginalDokumenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrgJedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrgJedID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KorisnikIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorisnikID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipDokumentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipDokumenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPDStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPDStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPDUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPDUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ERPStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnERPStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VrstaDokumentaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaDokumentaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Datum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PozicijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPozicija
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OpisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PostupakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostupak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpecifikacijaVozilaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecifikacijaVozila
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpisakPosiljkeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpisakPosiljke
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NapomenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNapomena
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarinskaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarinskaOznaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB1P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB1P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB1P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB1P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB1P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB1P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB1P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB1P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB2P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB2P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB2P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB2P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB2P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB2P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB2P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB2P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB2P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB2P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB3P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB3P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB3P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB3P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB4P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB4P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB5P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB5P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB6P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB6P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB7P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB7P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB7P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB7P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB8P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB8P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB8P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB8P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB8P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB9P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB9P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB10P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB10P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB10P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB10P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB11P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB11P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB12P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB12P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB13P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB13P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB14P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB14P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB14P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB14P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB14P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB14P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB14P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB14P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB14P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB14P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB14PPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB14PP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB15P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB15P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB15P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB15P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB15P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB15P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB16P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB16P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB16P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB16P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB17P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB17P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB17P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB17P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB17P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB17P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB18P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB18P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB18P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB18P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB18P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB18P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB19P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB19P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB21P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB21P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB21P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB21P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB21P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB21P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB22P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB22P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB22P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB22P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB23P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB23P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB24P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB24P1
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaRowChanging As DeklaracijaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaRowChanged As DeklaracijaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaRowDeleting As DeklaracijaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaRowDeleted As DeklaracijaRowChangeEventHandler
        
    End Class
    
End Class
