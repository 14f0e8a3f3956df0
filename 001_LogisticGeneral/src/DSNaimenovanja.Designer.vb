Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSNaimenovanja"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSNaimenovanja
    Inherits Global.System.Data.DataSet
    
    Private tableDeklaracijaNaimenovanje As DeklaracijaNaimenovanjeDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DeklaracijaNaimenovanje")) Is Nothing) Then
                MyBase.Tables.Add(New DeklaracijaNaimenovanjeDataTable(ds.Tables("DeklaracijaNaimenovanje")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeklaracijaNaimenovanje() As DeklaracijaNaimenovanjeDataTable
        Get
            Return Me.tableDeklaracijaNaimenovanje
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DSNaimenovanja = CType(MyBase.Clone,DSNaimenovanja)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("DeklaracijaNaimenovanje")) Is Nothing) Then
                MyBase.Tables.Add(New DeklaracijaNaimenovanjeDataTable(ds.Tables("DeklaracijaNaimenovanje")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDeklaracijaNaimenovanje = CType(MyBase.Tables("DeklaracijaNaimenovanje"),DeklaracijaNaimenovanjeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeklaracijaNaimenovanje) Is Nothing) Then
                Me.tableDeklaracijaNaimenovanje.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSNaimenovanja"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSNaimenovanja.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDeklaracijaNaimenovanje = New DeklaracijaNaimenovanjeDataTable
        MyBase.Tables.Add(Me.tableDeklaracijaNaimenovanje)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDeklaracijaNaimenovanje() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DSNaimenovanja = New DSNaimenovanja
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DeklaracijaNaimenovanjeRowChangeEventHandler(ByVal sender As Object, ByVal e As DeklaracijaNaimenovanjeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DeklaracijaNaimenovanjeDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeklaracijaNaimenovanjeRow)
        
        Private columnBrojDeklaracije As Global.System.Data.DataColumn
        
        Private columnRedniBroj As Global.System.Data.DataColumn
        
        Private columnSpecifikacijaIsprava As Global.System.Data.DataColumn
        
        Private columnStopaCarine As Global.System.Data.DataColumn
        
        Private columnStopaPoreza As Global.System.Data.DataColumn
        
        Private columnRUB31P1 As Global.System.Data.DataColumn
        
        Private columnRUB31P2 As Global.System.Data.DataColumn
        
        Private columnRUB31P3 As Global.System.Data.DataColumn
        
        Private columnRUB31P4 As Global.System.Data.DataColumn
        
        Private columnRUB33P1 As Global.System.Data.DataColumn
        
        Private columnRUB33P2 As Global.System.Data.DataColumn
        
        Private columnRUB33P3 As Global.System.Data.DataColumn
        
        Private columnRUB33P4I As Global.System.Data.DataColumn
        
        Private columnRUB33P4II As Global.System.Data.DataColumn
        
        Private columnRUB33P5I As Global.System.Data.DataColumn
        
        Private columnRUB33P5II As Global.System.Data.DataColumn
        
        Private columnRUB34P1 As Global.System.Data.DataColumn
        
        Private columnRUB35P1 As Global.System.Data.DataColumn
        
        Private columnRUB36P1 As Global.System.Data.DataColumn
        
        Private columnRUB37P1I As Global.System.Data.DataColumn
        
        Private columnRUB37P1II As Global.System.Data.DataColumn
        
        Private columnRUB37P2 As Global.System.Data.DataColumn
        
        Private columnRUB38P1 As Global.System.Data.DataColumn
        
        Private columnRUB39P1 As Global.System.Data.DataColumn
        
        Private columnRUB39P2 As Global.System.Data.DataColumn
        
        Private columnRUB40P1 As Global.System.Data.DataColumn
        
        Private columnRUB40P2 As Global.System.Data.DataColumn
        
        Private columnRUB40P3 As Global.System.Data.DataColumn
        
        Private columnRUB40P4 As Global.System.Data.DataColumn
        
        Private columnRUB40P5 As Global.System.Data.DataColumn
        
        Private columnRUB41P1 As Global.System.Data.DataColumn
        
        Private columnRUB42P1 As Global.System.Data.DataColumn
        
        Private columnRUB43P1 As Global.System.Data.DataColumn
        
        Private columnRUB44P1 As Global.System.Data.DataColumn
        
        Private columnRUB45P1 As Global.System.Data.DataColumn
        
        Private columnRUB46P1 As Global.System.Data.DataColumn
        
        Private columnRUB47P1 As Global.System.Data.DataColumn
        
        Private columnSifraAkciza As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DeklaracijaNaimenovanje"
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
        Public ReadOnly Property BrojDeklaracijeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojDeklaracije
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedniBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpecifikacijaIspravaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecifikacijaIsprava
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StopaCarineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStopaCarine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StopaPorezaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStopaPoreza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB31P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB31P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB31P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB31P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB31P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB31P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB31P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB31P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P4IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P4I
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P4IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P4II
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P5IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P5I
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P5IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P5II
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB34P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB34P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB35P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB35P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB36P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB36P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB37P1IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB37P1I
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB37P1IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB37P1II
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB37P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB37P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB38P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB38P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB39P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB39P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB39P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB39P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB40P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB40P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB40P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB40P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB40P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB40P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB40P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB40P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB40P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB40P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB41P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB41P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB42P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB42P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB43P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB43P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB44P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB44P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB45P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB45P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB46P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB46P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB47P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB47P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SifraAkcizaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifraAkciza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DeklaracijaNaimenovanjeRow
            Get
                Return CType(Me.Rows(index),DeklaracijaNaimenovanjeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaNaimenovanjeRowChanging As DeklaracijaNaimenovanjeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaNaimenovanjeRowChanged As DeklaracijaNaimenovanjeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaNaimenovanjeRowDeleting As DeklaracijaNaimenovanjeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaNaimenovanjeRowDeleted As DeklaracijaNaimenovanjeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDeklaracijaNaimenovanjeRow(ByVal row As DeklaracijaNaimenovanjeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDeklaracijaNaimenovanjeRow( _
                    ByVal BrojDeklaracije As String,  _
                    ByVal RedniBroj As Integer,  _
                    ByVal SpecifikacijaIsprava As Byte,  _
                    ByVal StopaCarine As Decimal,  _
                    ByVal StopaPoreza As Decimal,  _
                    ByVal RUB31P1 As Integer,  _
                    ByVal RUB31P2 As String,  _
                    ByVal RUB31P3 As String,  _
                    ByVal RUB31P4 As String,  _
                    ByVal RUB33P1 As String,  _
                    ByVal RUB33P2 As String,  _
                    ByVal RUB33P3 As String,  _
                    ByVal RUB33P4I As String,  _
                    ByVal RUB33P4II As String,  _
                    ByVal RUB33P5I As String,  _
                    ByVal RUB33P5II As String,  _
                    ByVal RUB34P1 As String,  _
                    ByVal RUB35P1 As Decimal,  _
                    ByVal RUB36P1 As String,  _
                    ByVal RUB37P1I As String,  _
                    ByVal RUB37P1II As String,  _
                    ByVal RUB37P2 As String,  _
                    ByVal RUB38P1 As Decimal,  _
                    ByVal RUB39P1 As String,  _
                    ByVal RUB39P2 As String,  _
                    ByVal RUB40P1 As String,  _
                    ByVal RUB40P2 As String,  _
                    ByVal RUB40P3 As String,  _
                    ByVal RUB40P4 As String,  _
                    ByVal RUB40P5 As Integer,  _
                    ByVal RUB41P1 As Decimal,  _
                    ByVal RUB42P1 As Decimal,  _
                    ByVal RUB43P1 As Integer,  _
                    ByVal RUB44P1 As String,  _
                    ByVal RUB45P1 As Decimal,  _
                    ByVal RUB46P1 As Decimal,  _
                    ByVal RUB47P1 As String,  _
                    ByVal SifraAkciza As String) As DeklaracijaNaimenovanjeRow
            Dim rowDeklaracijaNaimenovanjeRow As DeklaracijaNaimenovanjeRow = CType(Me.NewRow,DeklaracijaNaimenovanjeRow)
            Dim columnValuesArray() As Object = New Object() {BrojDeklaracije, RedniBroj, SpecifikacijaIsprava, StopaCarine, StopaPoreza, RUB31P1, RUB31P2, RUB31P3, RUB31P4, RUB33P1, RUB33P2, RUB33P3, RUB33P4I, RUB33P4II, RUB33P5I, RUB33P5II, RUB34P1, RUB35P1, RUB36P1, RUB37P1I, RUB37P1II, RUB37P2, RUB38P1, RUB39P1, RUB39P2, RUB40P1, RUB40P2, RUB40P3, RUB40P4, RUB40P5, RUB41P1, RUB42P1, RUB43P1, RUB44P1, RUB45P1, RUB46P1, RUB47P1, SifraAkciza}
            rowDeklaracijaNaimenovanjeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDeklaracijaNaimenovanjeRow)
            Return rowDeklaracijaNaimenovanjeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDeklaracijeRedniBroj(ByVal BrojDeklaracije As String, ByVal RedniBroj As Integer) As DeklaracijaNaimenovanjeRow
            Return CType(Me.Rows.Find(New Object() {BrojDeklaracije, RedniBroj}),DeklaracijaNaimenovanjeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DeklaracijaNaimenovanjeDataTable = CType(MyBase.Clone,DeklaracijaNaimenovanjeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DeklaracijaNaimenovanjeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojDeklaracije = MyBase.Columns("BrojDeklaracije")
            Me.columnRedniBroj = MyBase.Columns("RedniBroj")
            Me.columnSpecifikacijaIsprava = MyBase.Columns("SpecifikacijaIsprava")
            Me.columnStopaCarine = MyBase.Columns("StopaCarine")
            Me.columnStopaPoreza = MyBase.Columns("StopaPoreza")
            Me.columnRUB31P1 = MyBase.Columns("RUB31P1")
            Me.columnRUB31P2 = MyBase.Columns("RUB31P2")
            Me.columnRUB31P3 = MyBase.Columns("RUB31P3")
            Me.columnRUB31P4 = MyBase.Columns("RUB31P4")
            Me.columnRUB33P1 = MyBase.Columns("RUB33P1")
            Me.columnRUB33P2 = MyBase.Columns("RUB33P2")
            Me.columnRUB33P3 = MyBase.Columns("RUB33P3")
            Me.columnRUB33P4I = MyBase.Columns("RUB33P4I")
            Me.columnRUB33P4II = MyBase.Columns("RUB33P4II")
            Me.columnRUB33P5I = MyBase.Columns("RUB33P5I")
            Me.columnRUB33P5II = MyBase.Columns("RUB33P5II")
            Me.columnRUB34P1 = MyBase.Columns("RUB34P1")
            Me.columnRUB35P1 = MyBase.Columns("RUB35P1")
            Me.columnRUB36P1 = MyBase.Columns("RUB36P1")
            Me.columnRUB37P1I = MyBase.Columns("RUB37P1I")
            Me.columnRUB37P1II = MyBase.Columns("RUB37P1II")
            Me.columnRUB37P2 = MyBase.Columns("RUB37P2")
            Me.columnRUB38P1 = MyBase.Columns("RUB38P1")
            Me.columnRUB39P1 = MyBase.Columns("RUB39P1")
            Me.columnRUB39P2 = MyBase.Columns("RUB39P2")
            Me.columnRUB40P1 = MyBase.Columns("RUB40P1")
            Me.columnRUB40P2 = MyBase.Columns("RUB40P2")
            Me.columnRUB40P3 = MyBase.Columns("RUB40P3")
            Me.columnRUB40P4 = MyBase.Columns("RUB40P4")
            Me.columnRUB40P5 = MyBase.Columns("RUB40P5")
            Me.columnRUB41P1 = MyBase.Columns("RUB41P1")
            Me.columnRUB42P1 = MyBase.Columns("RUB42P1")
            Me.columnRUB43P1 = MyBase.Columns("RUB43P1")
            Me.columnRUB44P1 = MyBase.Columns("RUB44P1")
            Me.columnRUB45P1 = MyBase.Columns("RUB45P1")
            Me.columnRUB46P1 = MyBase.Columns("RUB46P1")
            Me.columnRUB47P1 = MyBase.Columns("RUB47P1")
            Me.columnSifraAkciza = MyBase.Columns("SifraAkciza")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojDeklaracije = New Global.System.Data.DataColumn("BrojDeklaracije", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDeklaracije)
            Me.columnRedniBroj = New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedniBroj)
            Me.columnSpecifikacijaIsprava = New Global.System.Data.DataColumn("SpecifikacijaIsprava", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecifikacijaIsprava)
            Me.columnStopaCarine = New Global.System.Data.DataColumn("StopaCarine", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopaCarine)
            Me.columnStopaPoreza = New Global.System.Data.DataColumn("StopaPoreza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopaPoreza)
            Me.columnRUB31P1 = New Global.System.Data.DataColumn("RUB31P1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB31P1)
            Me.columnRUB31P2 = New Global.System.Data.DataColumn("RUB31P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB31P2)
            Me.columnRUB31P3 = New Global.System.Data.DataColumn("RUB31P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB31P3)
            Me.columnRUB31P4 = New Global.System.Data.DataColumn("RUB31P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB31P4)
            Me.columnRUB33P1 = New Global.System.Data.DataColumn("RUB33P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P1)
            Me.columnRUB33P2 = New Global.System.Data.DataColumn("RUB33P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P2)
            Me.columnRUB33P3 = New Global.System.Data.DataColumn("RUB33P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P3)
            Me.columnRUB33P4I = New Global.System.Data.DataColumn("RUB33P4I", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P4I)
            Me.columnRUB33P4II = New Global.System.Data.DataColumn("RUB33P4II", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P4II)
            Me.columnRUB33P5I = New Global.System.Data.DataColumn("RUB33P5I", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P5I)
            Me.columnRUB33P5II = New Global.System.Data.DataColumn("RUB33P5II", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P5II)
            Me.columnRUB34P1 = New Global.System.Data.DataColumn("RUB34P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB34P1)
            Me.columnRUB35P1 = New Global.System.Data.DataColumn("RUB35P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB35P1)
            Me.columnRUB36P1 = New Global.System.Data.DataColumn("RUB36P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB36P1)
            Me.columnRUB37P1I = New Global.System.Data.DataColumn("RUB37P1I", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB37P1I)
            Me.columnRUB37P1II = New Global.System.Data.DataColumn("RUB37P1II", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB37P1II)
            Me.columnRUB37P2 = New Global.System.Data.DataColumn("RUB37P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB37P2)
            Me.columnRUB38P1 = New Global.System.Data.DataColumn("RUB38P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB38P1)
            Me.columnRUB39P1 = New Global.System.Data.DataColumn("RUB39P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB39P1)
            Me.columnRUB39P2 = New Global.System.Data.DataColumn("RUB39P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB39P2)
            Me.columnRUB40P1 = New Global.System.Data.DataColumn("RUB40P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB40P1)
            Me.columnRUB40P2 = New Global.System.Data.DataColumn("RUB40P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB40P2)
            Me.columnRUB40P3 = New Global.System.Data.DataColumn("RUB40P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB40P3)
            Me.columnRUB40P4 = New Global.System.Data.DataColumn("RUB40P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB40P4)
            Me.columnRUB40P5 = New Global.System.Data.DataColumn("RUB40P5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB40P5)
            Me.columnRUB41P1 = New Global.System.Data.DataColumn("RUB41P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB41P1)
            Me.columnRUB42P1 = New Global.System.Data.DataColumn("RUB42P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB42P1)
            Me.columnRUB43P1 = New Global.System.Data.DataColumn("RUB43P1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB43P1)
            Me.columnRUB44P1 = New Global.System.Data.DataColumn("RUB44P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB44P1)
            Me.columnRUB45P1 = New Global.System.Data.DataColumn("RUB45P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB45P1)
            Me.columnRUB46P1 = New Global.System.Data.DataColumn("RUB46P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB46P1)
            Me.columnRUB47P1 = New Global.System.Data.DataColumn("RUB47P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB47P1)
            Me.columnSifraAkciza = New Global.System.Data.DataColumn("SifraAkciza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifraAkciza)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSNaimenovanjaKey1", New Global.System.Data.DataColumn() {Me.columnBrojDeklaracije, Me.columnRedniBroj}, true))
            Me.columnBrojDeklaracije.AllowDBNull = false
            Me.columnRedniBroj.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDeklaracijaNaimenovanjeRow() As DeklaracijaNaimenovanjeRow
            Return CType(Me.NewRow,DeklaracijaNaimenovanjeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DeklaracijaNaimenovanjeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DeklaracijaNaimenovanjeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DeklaracijaNaimenovanjeRowChanged(Me, New DeklaracijaNaimenovanjeRowChangeEvent(CType(e.Row,DeklaracijaNaimenovanjeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DeklaracijaNaimenovanjeRowChanging(Me, New DeklaracijaNaimenovanjeRowChangeEvent(CType(e.Row,DeklaracijaNaimenovanjeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DeklaracijaNaimenovanjeRowDeleted(Me, New DeklaracijaNaimenovanjeRowChangeEvent(CType(e.Row,DeklaracijaNaimenovanjeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DeklaracijaNaimenovanjeRowDeleting(Me, New DeklaracijaNaimenovanjeRowChangeEvent(CType(e.Row,DeklaracijaNaimenovanjeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDeklaracijaNaimenovanjeRow(ByVal row As DeklaracijaNaimenovanjeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DSNaimenovanja = New DSNaimenovanja
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DeklaracijaNaimenovanjeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DeklaracijaNaimenovanjeRow
        Inherits Global.System.Data.DataRow
        
        Private tableDeklaracijaNaimenovanje As DeklaracijaNaimenovanjeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeklaracijaNaimenovanje = CType(Me.Table,DeklaracijaNaimenovanjeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDeklaracije() As String
            Get
                Return CType(Me(Me.tableDeklaracijaNaimenovanje.BrojDeklaracijeColumn),String)
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.BrojDeklaracijeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedniBroj() As Integer
            Get
                Return CType(Me(Me.tableDeklaracijaNaimenovanje.RedniBrojColumn),Integer)
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RedniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecifikacijaIsprava() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.SpecifikacijaIspravaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecifikacijaIsprava' in table 'DeklaracijaNaimenovanje' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.SpecifikacijaIspravaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StopaCarine() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.StopaCarineColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StopaCarine' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.StopaCarineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StopaPoreza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.StopaPorezaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StopaPoreza' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.StopaPorezaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB31P1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB31P1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB31P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB31P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB31P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB31P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB31P2' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB31P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB31P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB31P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB31P3' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB31P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB31P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB31P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB31P4' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB31P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB33P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB33P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB33P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB33P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB33P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB33P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB33P2' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB33P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB33P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB33P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB33P3' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB33P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB33P4I() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB33P4IColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB33P4I' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB33P4IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB33P4II() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB33P4IIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB33P4II' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB33P4IIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB33P5I() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB33P5IColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB33P5I' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB33P5IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB33P5II() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB33P5IIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB33P5II' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB33P5IIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB34P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB34P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB34P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB34P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB35P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB35P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB35P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB35P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB36P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB36P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB36P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB36P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB37P1I() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB37P1IColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB37P1I' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB37P1IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB37P1II() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB37P1IIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB37P1II' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB37P1IIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB37P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB37P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB37P2' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB37P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB38P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB38P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB38P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB38P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB39P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB39P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB39P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB39P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB39P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB39P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB39P2' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB39P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB40P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB40P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB40P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB40P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB40P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB40P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB40P2' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB40P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB40P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB40P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB40P3' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB40P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB40P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB40P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB40P4' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB40P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB40P5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB40P5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB40P5' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB40P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB41P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB41P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB41P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB41P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB42P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB42P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB42P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB42P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB43P1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB43P1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB43P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB43P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB44P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB44P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB44P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB44P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB45P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB45P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB45P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB45P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB46P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB46P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB46P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB46P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB47P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB47P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB47P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB47P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SifraAkciza() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.SifraAkcizaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SifraAkciza' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.SifraAkcizaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSpecifikacijaIspravaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.SpecifikacijaIspravaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSpecifikacijaIspravaNull()
            Me(Me.tableDeklaracijaNaimenovanje.SpecifikacijaIspravaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStopaCarineNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.StopaCarineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStopaCarineNull()
            Me(Me.tableDeklaracijaNaimenovanje.StopaCarineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStopaPorezaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.StopaPorezaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStopaPorezaNull()
            Me(Me.tableDeklaracijaNaimenovanje.StopaPorezaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB31P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB31P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB31P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB31P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB31P2Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB31P2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB31P2Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB31P2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB31P3Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB31P3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB31P3Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB31P3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB31P4Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB31P4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB31P4Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB31P4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB33P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB33P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB33P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB33P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB33P2Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB33P2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB33P2Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB33P2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB33P3Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB33P3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB33P3Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB33P3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB33P4INull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB33P4IColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB33P4INull()
            Me(Me.tableDeklaracijaNaimenovanje.RUB33P4IColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB33P4IINull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB33P4IIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB33P4IINull()
            Me(Me.tableDeklaracijaNaimenovanje.RUB33P4IIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB33P5INull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB33P5IColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB33P5INull()
            Me(Me.tableDeklaracijaNaimenovanje.RUB33P5IColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB33P5IINull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB33P5IIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB33P5IINull()
            Me(Me.tableDeklaracijaNaimenovanje.RUB33P5IIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB34P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB34P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB34P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB34P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB35P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB35P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB35P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB35P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB36P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB36P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB36P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB36P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB37P1INull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB37P1IColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB37P1INull()
            Me(Me.tableDeklaracijaNaimenovanje.RUB37P1IColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB37P1IINull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB37P1IIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB37P1IINull()
            Me(Me.tableDeklaracijaNaimenovanje.RUB37P1IIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB37P2Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB37P2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB37P2Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB37P2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB38P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB38P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB38P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB38P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB39P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB39P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB39P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB39P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB39P2Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB39P2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB39P2Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB39P2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB40P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB40P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB40P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB40P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB40P2Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB40P2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB40P2Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB40P2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB40P3Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB40P3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB40P3Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB40P3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB40P4Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB40P4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB40P4Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB40P4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB40P5Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB40P5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB40P5Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB40P5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB41P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB41P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB41P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB41P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB42P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB42P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB42P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB42P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB43P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB43P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB43P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB43P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB44P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB44P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB44P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB44P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB45P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB45P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB45P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB45P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB46P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB46P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB46P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB46P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB47P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB47P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB47P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB47P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSifraAkcizaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.SifraAkcizaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSifraAkcizaNull()
            Me(Me.tableDeklaracijaNaimenovanje.SifraAkcizaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class DeklaracijaNaimenovanjeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DeklaracijaNaimenovanjeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As DeklaracijaNaimenovanjeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As DeklaracijaNaimenovanjeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
