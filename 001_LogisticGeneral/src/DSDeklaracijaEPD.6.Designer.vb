Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracijaEPD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DeklaracijaNaimenovanjeDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeklaracijaNaimenovanjeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDeklaracijaNaimenovanjeRow(ByVal BrojDeklaracije As String, ByVal RedniBroj As Integer, ByVal SpecifikacijaIsprava As Byte, ByVal StopaCarine As Decimal, ByVal StopaPoreza As Decimal, ByVal RUB31P1 As Integer, ByVal RUB31P2 As String, ByVal RUB31P3 As String, ByVal RUB31P4 As String, ByVal RUB33P1 As String, ByVal RUB33P2 As String, ByVal RUB33P3 As String, ByVal RUB33P4I As String, ByVal RUB33P4II As String, ByVal RUB33P5I As String, ByVal RUB33P5II As String, ByVal RUB34P1 As String, ByVal RUB35P1 As Decimal, ByVal RUB36P1 As String, ByVal RUB37P1I As String, ByVal RUB37P1II As String, ByVal RUB37P2 As String, ByVal RUB38P1 As Decimal, ByVal RUB39P1 As String, ByVal RUB39P2 As String, ByVal RUB40P1 As String, ByVal RUB40P2 As String, ByVal RUB40P3 As String, ByVal RUB40P4 As String, ByVal RUB40P5 As Integer, ByVal RUB41P1 As Decimal, ByVal RUB42P1 As Decimal, ByVal RUB43P1 As Integer, ByVal RUB44P1 As String, ByVal RUB45P1 As Decimal, ByVal RUB46P1 As Decimal, ByVal RUB47P1 As String, ByVal SifraAkciza As String, ByVal MRN As String) As DeklaracijaNaimenovanjeRow
            Dim rowDeklaracijaNaimenovanjeRow As DeklaracijaNaimenovanjeRow = CType(Me.NewRow,DeklaracijaNaimenovanjeRow)
            Dim columnValuesArray() As Object = New Object() {BrojDeklaracije, RedniBroj, SpecifikacijaIsprava, StopaCarine, StopaPoreza, RUB31P1, RUB31P2, RUB31P3, RUB31P4, RUB33P1, RUB33P2, RUB33P3, RUB33P4I, RUB33P4II, RUB33P5I, RUB33P5II, RUB34P1, RUB35P1, RUB36P1, RUB37P1I, RUB37P1II, RUB37P2, RUB38P1, RUB39P1, RUB39P2, RUB40P1, RUB40P2, RUB40P3, RUB40P4, RUB40P5, RUB41P1, RUB42P1, RUB43P1, RUB44P1, RUB45P1, RUB46P1, RUB47P1, SifraAkciza, MRN}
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
            Return New DeklaracijaNaimenovanjeDataTable()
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
            Me.columnMRN = MyBase.Columns("MRN")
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
            Me.columnMRN = New Global.System.Data.DataColumn("MRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRN)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSDeklaracijaEPDKey2", New Global.System.Data.DataColumn() {Me.columnBrojDeklaracije, Me.columnRedniBroj}, true))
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
            If (Not (Me.DeklaracijaNaimenovanjeRowChangedEvent) Is Nothing) Then
                RaiseEvent DeklaracijaNaimenovanjeRowChanged(Me, New DeklaracijaNaimenovanjeRowChangeEvent(CType(e.Row,DeklaracijaNaimenovanjeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DeklaracijaNaimenovanjeRowChangingEvent) Is Nothing) Then
                RaiseEvent DeklaracijaNaimenovanjeRowChanging(Me, New DeklaracijaNaimenovanjeRowChangeEvent(CType(e.Row,DeklaracijaNaimenovanjeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DeklaracijaNaimenovanjeRowDeletedEvent) Is Nothing) Then
                RaiseEvent DeklaracijaNaimenovanjeRowDeleted(Me, New DeklaracijaNaimenovanjeRowChangeEvent(CType(e.Row,DeklaracijaNaimenovanjeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DeklaracijaNaimenovanjeRowDeletingEvent) Is Nothing) Then
                RaiseEvent DeklaracijaNaimenovanjeRowDeleting(Me, New DeklaracijaNaimenovanjeRowChangeEvent(CType(e.Row,DeklaracijaNaimenovanjeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDeklaracijaNaimenovanjeRow(ByVal row As DeklaracijaNaimenovanjeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSDeklaracijaEPD = New DSDeklaracijaEPD()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DeklaracijaNaimenovanjeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DeklaracijaObracunDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeklaracijaObracunRow)
        
        Private columnBrojDeklaracije As Global.System.Data.DataColumn
        
        Private columnNaimRbr As Global.System.Data.DataColumn
        
        Private columnRedniBroj As Global.System.Data.DataColumn
        
        Private columnVrsta As Global.System.Data.DataColumn
        
        Private columnOsnovica As Global.System.Data.DataColumn
        
        Private columnStopa As Global.System.Data.DataColumn
        
        Private columnIznos As Global.System.Data.DataColumn
        
        Private columnNacinPlacanja As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DeklaracijaObracun"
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
        Public ReadOnly Property NaimRbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaimRbr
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
        Public ReadOnly Property VrstaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrsta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OsnovicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsnovica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StopaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStopa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IznosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NacinPlacanjaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNacinPlacanja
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DeklaracijaObracunRow
            Get
                Return CType(Me.Rows(index),DeklaracijaObracunRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaObracunRowChanging As DeklaracijaObracunRowChangeEventHandler
        
    End Class
    
End Class
