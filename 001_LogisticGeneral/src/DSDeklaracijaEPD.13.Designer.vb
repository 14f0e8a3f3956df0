Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracijaEPD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DeklaracijaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB54P3Null()
            Me(Me.tableDeklaracija.RUB54P3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB54P4Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUB54P4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB54P4Null()
            Me(Me.tableDeklaracija.RUB54P4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBAP1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUBAP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBAP1Null()
            Me(Me.tableDeklaracija.RUBAP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBAP2Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUBAP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBAP2Null()
            Me(Me.tableDeklaracija.RUBAP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBAP3Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUBAP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBAP3Null()
            Me(Me.tableDeklaracija.RUBAP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBCP1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUBCP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBCP1Null()
            Me(Me.tableDeklaracija.RUBCP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBCP2Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUBCP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBCP2Null()
            Me(Me.tableDeklaracija.RUBCP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBCP3Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUBCP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBCP3Null()
            Me(Me.tableDeklaracija.RUBCP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBDJP1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUBDJP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBDJP1Null()
            Me(Me.tableDeklaracija.RUBDJP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBDJP2Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUBDJP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBDJP2Null()
            Me(Me.tableDeklaracija.RUBDJP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBDJP3Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUBDJP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBDJP3Null()
            Me(Me.tableDeklaracija.RUBDJP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBDJP4Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUBDJP4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBDJP4Null()
            Me(Me.tableDeklaracija.RUBDJP4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBDJP5Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUBDJP5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBDJP5Null()
            Me(Me.tableDeklaracija.RUBDJP5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBBP1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.RUBBP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBBP1Null()
            Me(Me.tableDeklaracija.RUBBP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNacinPlacanjaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.NacinPlacanjaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNacinPlacanjaNull()
            Me(Me.tableDeklaracija.NacinPlacanjaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsScenarioIDNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.ScenarioIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetScenarioIDNull()
            Me(Me.tableDeklaracija.ScenarioIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPackageIDNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.PackageIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPackageIDNull()
            Me(Me.tableDeklaracija.PackageIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrganizationIDNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.OrganizationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrganizationIDNull()
            Me(Me.tableDeklaracija.OrganizationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAPNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.NAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAPNull()
            Me(Me.tableDeklaracija.NAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAPStatusNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.NAPStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAPStatusNull()
            Me(Me.tableDeklaracija.NAPStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEPDVerzijaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracija.EPDVerzijaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEPDVerzijaNull()
            Me(Me.tableDeklaracija.EPDVerzijaColumn) = Global.System.Convert.DBNull
        End Sub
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
        
    End Class
    
End Class
