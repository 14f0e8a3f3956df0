Partial Public Class DSDCV
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DCVBISDataTable
        Inherits Global.System.Data.TypedTableBase(Of DCVBISRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojDokumenta = New Global.System.Data.DataColumn("BrojDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDokumenta)
            Me.columnRedniBroj = New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedniBroj)
            Me.columnRUBSB2 = New Global.System.Data.DataColumn("RUBSB2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBSB2)
            Me.columnRUBNP1 = New Global.System.Data.DataColumn("RUBNP1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBNP1)
            Me.columnRUBNP2 = New Global.System.Data.DataColumn("RUBNP2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBNP2)
            Me.columnRUBNP3 = New Global.System.Data.DataColumn("RUBNP3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBNP3)
            Me.columnRUB11A1 = New Global.System.Data.DataColumn("RUB11A1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11A1)
            Me.columnRUB11A2 = New Global.System.Data.DataColumn("RUB11A2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11A2)
            Me.columnRUB11A3 = New Global.System.Data.DataColumn("RUB11A3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11A3)
            Me.columnRUB11B1 = New Global.System.Data.DataColumn("RUB11B1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11B1)
            Me.columnRUB11B2 = New Global.System.Data.DataColumn("RUB11B2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11B2)
            Me.columnRUB11B3 = New Global.System.Data.DataColumn("RUB11B3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11B3)
            Me.columnRUB11C1 = New Global.System.Data.DataColumn("RUB11C1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11C1)
            Me.columnRUB11C2 = New Global.System.Data.DataColumn("RUB11C2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11C2)
            Me.columnRUB11C3 = New Global.System.Data.DataColumn("RUB11C3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11C3)
            Me.columnRUB12P1 = New Global.System.Data.DataColumn("RUB12P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P1)
            Me.columnRUB12P2 = New Global.System.Data.DataColumn("RUB12P2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P2)
            Me.columnRUB12P3 = New Global.System.Data.DataColumn("RUB12P3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P3)
            Me.columnRUB13A1 = New Global.System.Data.DataColumn("RUB13A1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13A1)
            Me.columnRUB13A2 = New Global.System.Data.DataColumn("RUB13A2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13A2)
            Me.columnRUB13A3 = New Global.System.Data.DataColumn("RUB13A3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13A3)
            Me.columnRUB13B1 = New Global.System.Data.DataColumn("RUB13B1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13B1)
            Me.columnRUB13B2 = New Global.System.Data.DataColumn("RUB13B2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13B2)
            Me.columnRUB13B3 = New Global.System.Data.DataColumn("RUB13B3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13B3)
            Me.columnRUB13C1 = New Global.System.Data.DataColumn("RUB13C1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13C1)
            Me.columnRUB13C2 = New Global.System.Data.DataColumn("RUB13C2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13C2)
            Me.columnRUB13C3 = New Global.System.Data.DataColumn("RUB13C3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13C3)
            Me.columnRUB14A1 = New Global.System.Data.DataColumn("RUB14A1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14A1)
            Me.columnRUB14A2 = New Global.System.Data.DataColumn("RUB14A2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14A2)
            Me.columnRUB14A3 = New Global.System.Data.DataColumn("RUB14A3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14A3)
            Me.columnRUB14B1 = New Global.System.Data.DataColumn("RUB14B1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14B1)
            Me.columnRUB14B2 = New Global.System.Data.DataColumn("RUB14B2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14B2)
            Me.columnRUB14B3 = New Global.System.Data.DataColumn("RUB14B3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14B3)
            Me.columnRUB14C1 = New Global.System.Data.DataColumn("RUB14C1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14C1)
            Me.columnRUB14C2 = New Global.System.Data.DataColumn("RUB14C2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14C2)
            Me.columnRUB14C3 = New Global.System.Data.DataColumn("RUB14C3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14C3)
            Me.columnRUB14D1 = New Global.System.Data.DataColumn("RUB14D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14D1)
            Me.columnRUB14D2 = New Global.System.Data.DataColumn("RUB14D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14D2)
            Me.columnRUB14D3 = New Global.System.Data.DataColumn("RUB14D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14D3)
            Me.columnRUB15P1 = New Global.System.Data.DataColumn("RUB15P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB15P1)
            Me.columnRUB15P2 = New Global.System.Data.DataColumn("RUB15P2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB15P2)
            Me.columnRUB15P3 = New Global.System.Data.DataColumn("RUB15P3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB15P3)
            Me.columnRUB16P1 = New Global.System.Data.DataColumn("RUB16P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB16P1)
            Me.columnRUB16P2 = New Global.System.Data.DataColumn("RUB16P2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB16P2)
            Me.columnRUB16P3 = New Global.System.Data.DataColumn("RUB16P3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB16P3)
            Me.columnRUB17P1 = New Global.System.Data.DataColumn("RUB17P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17P1)
            Me.columnRUB17A1 = New Global.System.Data.DataColumn("RUB17A1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17A1)
            Me.columnRUB17A2 = New Global.System.Data.DataColumn("RUB17A2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17A2)
            Me.columnRUB17A3 = New Global.System.Data.DataColumn("RUB17A3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17A3)
            Me.columnRUB17B1 = New Global.System.Data.DataColumn("RUB17B1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17B1)
            Me.columnRUB17B2 = New Global.System.Data.DataColumn("RUB17B2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17B2)
            Me.columnRUB17B3 = New Global.System.Data.DataColumn("RUB17B3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17B3)
            Me.columnRUB17C1 = New Global.System.Data.DataColumn("RUB17C1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17C1)
            Me.columnRUB17C2 = New Global.System.Data.DataColumn("RUB17C2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17C2)
            Me.columnRUB17C3 = New Global.System.Data.DataColumn("RUB17C3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17C3)
            Me.columnRUB18P1 = New Global.System.Data.DataColumn("RUB18P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB18P1)
            Me.columnRUB18P2 = New Global.System.Data.DataColumn("RUB18P2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB18P2)
            Me.columnRUB18P3 = New Global.System.Data.DataColumn("RUB18P3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB18P3)
            Me.columnRUB19P1 = New Global.System.Data.DataColumn("RUB19P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB19P1)
            Me.columnRUB19P2 = New Global.System.Data.DataColumn("RUB19P2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB19P2)
            Me.columnRUB19P3 = New Global.System.Data.DataColumn("RUB19P3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB19P3)
            Me.columnRUB20P1 = New Global.System.Data.DataColumn("RUB20P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P1)
            Me.columnRUB20P2 = New Global.System.Data.DataColumn("RUB20P2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P2)
            Me.columnRUB20P3 = New Global.System.Data.DataColumn("RUB20P3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P3)
            Me.columnRUB21N1 = New Global.System.Data.DataColumn("RUB21N1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB21N1)
            Me.columnRUB21P1 = New Global.System.Data.DataColumn("RUB21P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB21P1)
            Me.columnRUB21P2 = New Global.System.Data.DataColumn("RUB21P2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB21P2)
            Me.columnRUB21P3 = New Global.System.Data.DataColumn("RUB21P3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB21P3)
            Me.columnRUB22P1 = New Global.System.Data.DataColumn("RUB22P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB22P1)
            Me.columnRUB22P2 = New Global.System.Data.DataColumn("RUB22P2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB22P2)
            Me.columnRUB22P3 = New Global.System.Data.DataColumn("RUB22P3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB22P3)
            Me.columnRUB23P1 = New Global.System.Data.DataColumn("RUB23P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB23P1)
            Me.columnRUB23P2 = New Global.System.Data.DataColumn("RUB23P2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB23P2)
            Me.columnRUB23P3 = New Global.System.Data.DataColumn("RUB23P3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB23P3)
            Me.columnRUB24P1 = New Global.System.Data.DataColumn("RUB24P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB24P1)
            Me.columnRUB24P2 = New Global.System.Data.DataColumn("RUB24P2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB24P2)
            Me.columnRUB24P3 = New Global.System.Data.DataColumn("RUB24P3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB24P3)
            Me.columnRUBRedniBroj = New Global.System.Data.DataColumn("RUBRedniBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBRedniBroj)
            Me.columnRUBIznosValuta = New Global.System.Data.DataColumn("RUBIznosValuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBIznosValuta)
            Me.columnRUBKursValuta = New Global.System.Data.DataColumn("RUBKursValuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBKursValuta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSDCVDCVBISKey1", New Global.System.Data.DataColumn() {Me.columnBrojDokumenta, Me.columnRedniBroj}, true))
            Me.columnBrojDokumenta.AllowDBNull = false
            Me.columnRedniBroj.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDCVBISRow() As DCVBISRow
            Return CType(Me.NewRow,DCVBISRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DCVBISRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DCVBISRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DCVBISRowChanged(Me, New DCVBISRowChangeEvent(CType(e.Row,DCVBISRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DCVBISRowChanging(Me, New DCVBISRowChangeEvent(CType(e.Row,DCVBISRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DCVBISRowDeleted(Me, New DCVBISRowChangeEvent(CType(e.Row,DCVBISRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DCVBISRowDeleting(Me, New DCVBISRowChangeEvent(CType(e.Row,DCVBISRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDCVBISRow(ByVal row As DCVBISRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DCVBISRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDCVBIS = CType(Me.Table,DCVBISDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDokumenta() As String
            Get
                Return CType(Me(Me.tableDCVBIS.BrojDokumentaColumn),String)
            End Get
            Set
                Me(Me.tableDCVBIS.BrojDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedniBroj() As Integer
            Get
                Return CType(Me(Me.tableDCVBIS.RedniBrojColumn),Integer)
            End Get
            Set
                Me(Me.tableDCVBIS.RedniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBSB2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUBSB2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBSB2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUBSB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBNP1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUBNP1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBNP1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUBNP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBNP2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUBNP2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBNP2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUBNP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBNP3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUBNP3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBNP3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUBNP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11A1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB11A1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11A1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB11A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11A2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB11A2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11A2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB11A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11A3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB11A3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11A3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB11A3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11B1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB11B1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11B1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB11B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11B2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB11B2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11B2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB11B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11B3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB11B3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11B3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB11B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11C1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB11C1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11C1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB11C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11C2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB11C2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11C2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB11C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11C3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB11C3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11C3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB11C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB12P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB12P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB12P2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB12P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB12P3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB12P3Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DCVDataTable
        Inherits Global.System.Data.TypedTableBase(Of DCVRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DCV"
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
        Public ReadOnly Property RUB1P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB1P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojDokumenta = New Global.System.Data.DataColumn("BrojDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDokumenta)
            Me.columnBrojOriginalDokumenta = New Global.System.Data.DataColumn("BrojOriginalDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojOriginalDokumenta)
            Me.columnOrgJedID = New Global.System.Data.DataColumn("OrgJedID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgJedID)
            Me.columnKorisnikID = New Global.System.Data.DataColumn("KorisnikID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorisnikID)
            Me.columnTipDokumenta = New Global.System.Data.DataColumn("TipDokumenta", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipDokumenta)
            Me.columnVrstaDokumentaID = New Global.System.Data.DataColumn("VrstaDokumentaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaDokumentaID)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnDatum2 = New Global.System.Data.DataColumn("Datum2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum2)
            Me.columnPozicija = New Global.System.Data.DataColumn("Pozicija", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozicija)
            Me.columnOpis = New Global.System.Data.DataColumn("Opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpis)
            Me.columnPostupak = New Global.System.Data.DataColumn("Postupak", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostupak)
            Me.columnRUB1P1 = New Global.System.Data.DataColumn("RUB1P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P1)
            Me.columnRUB1P2 = New Global.System.Data.DataColumn("RUB1P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P2)
            Me.columnRUB1P3 = New Global.System.Data.DataColumn("RUB1P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P3)
            Me.columnRUB2P1 = New Global.System.Data.DataColumn("RUB2P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P1)
            Me.columnRUB2P2 = New Global.System.Data.DataColumn("RUB2P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P2)
            Me.columnRUB2P3 = New Global.System.Data.DataColumn("RUB2P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P3)
            Me.columnRUB2P4 = New Global.System.Data.DataColumn("RUB2P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P4)
            Me.columnRUB2P5 = New Global.System.Data.DataColumn("RUB2P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P5)
            Me.columnRUB2P6 = New Global.System.Data.DataColumn("RUB2P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P6)
            Me.columnRSBP1 = New Global.System.Data.DataColumn("RSBP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSBP1)
            Me.columnRUB3P1 = New Global.System.Data.DataColumn("RUB3P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB3P1)
            Me.columnRUB4P1 = New Global.System.Data.DataColumn("RUB4P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P1)
            Me.columnRUB5P1 = New Global.System.Data.DataColumn("RUB5P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB5P1)
            Me.columnRUB5P2 = New Global.System.Data.DataColumn("RUB5P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB5P2)
            Me.columnRUB6P1 = New Global.System.Data.DataColumn("RUB6P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB6P1)
            Me.columnRUB7P1 = New Global.System.Data.DataColumn("RUB7P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7P1)
            Me.columnRUB7A1 = New Global.System.Data.DataColumn("RUB7A1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7A1)
            Me.columnRUB7A2 = New Global.System.Data.DataColumn("RUB7A2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7A2)
            Me.columnRUB7B1 = New Global.System.Data.DataColumn("RUB7B1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7B1)
            Me.columnRUB7B2 = New Global.System.Data.DataColumn("RUB7B2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7B2)
            Me.columnRUB7C1 = New Global.System.Data.DataColumn("RUB7C1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7C1)
            Me.columnRUB7C2 = New Global.System.Data.DataColumn("RUB7C2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7C2)
            Me.columnRUB8P1 = New Global.System.Data.DataColumn("RUB8P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8P1)
            Me.columnRUB8A1 = New Global.System.Data.DataColumn("RUB8A1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8A1)
            Me.columnRUB8A2 = New Global.System.Data.DataColumn("RUB8A2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8A2)
            Me.columnRUB8B1 = New Global.System.Data.DataColumn("RUB8B1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8B1)
            Me.columnRUB8B2 = New Global.System.Data.DataColumn("RUB8B2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8B2)
            Me.columnRUB9P1 = New Global.System.Data.DataColumn("RUB9P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9P1)
            Me.columnRUB9A1 = New Global.System.Data.DataColumn("RUB9A1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9A1)
            Me.columnRUB9A2 = New Global.System.Data.DataColumn("RUB9A2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9A2)
            Me.columnRUB9B1 = New Global.System.Data.DataColumn("RUB9B1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9B1)
            Me.columnRUB9B2 = New Global.System.Data.DataColumn("RUB9B2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9B2)
            Me.columnRUB10P1 = New Global.System.Data.DataColumn("RUB10P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P1)
            Me.columnRUB10P2 = New Global.System.Data.DataColumn("RUB10P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P2)
            Me.columnRUB10P3 = New Global.System.Data.DataColumn("RUB10P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P3)
            Me.columnRUB10P4 = New Global.System.Data.DataColumn("RUB10P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSDCVDCVKey1", New Global.System.Data.DataColumn() {Me.columnBrojDokumenta}, true))
            Me.columnBrojDokumenta.AllowDBNull = false
            Me.columnBrojDokumenta.Unique = true
            Me.columnOrgJedID.AllowDBNull = false
            Me.columnKorisnikID.AllowDBNull = false
            Me.columnTipDokumenta.AllowDBNull = false
            Me.columnVrstaDokumentaID.AllowDBNull = false
            Me.columnPostupak.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDCVRow() As DCVRow
            Return CType(Me.NewRow,DCVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DCVRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DCVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DCVRowChanged(Me, New DCVRowChangeEvent(CType(e.Row,DCVRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DCVRowChanging(Me, New DCVRowChangeEvent(CType(e.Row,DCVRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DCVRowDeleted(Me, New DCVRowChangeEvent(CType(e.Row,DCVRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DCVRowDeleting(Me, New DCVRowChangeEvent(CType(e.Row,DCVRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDCVRow(ByVal row As DCVRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
End Class
