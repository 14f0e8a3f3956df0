Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracijaEPD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DeklaracijaNaimenovanjeRow
        Inherits Global.System.Data.DataRow
        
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
        Public Property MRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.MRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRN' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.MRNColumn) = value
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

    End Class
    
End Class
