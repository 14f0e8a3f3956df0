Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracija
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DeklaracijaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB25P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB25P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB25P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB25P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB26P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB26P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB26P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB26P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB27P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB27P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB27P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB27P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB28P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB28P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB28P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB28P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB28P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB28P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB28P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB28P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB29P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB29P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB29P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB29P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB30P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB30P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB30P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB30P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB48P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB48P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB48P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB48P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB48P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB48P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB48P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB48P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB48P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB48P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB48P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB48P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB48P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB48P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB48P4' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB48P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB48P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB48P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB48P5' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB48P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB49P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB49P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB49P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB49P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB49P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB49P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB49P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB49P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB49P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB49P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB49P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB49P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB49P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB49P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB49P4' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB49P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB50P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB50P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB50P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB50P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB50P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB50P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB50P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB50P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB50P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB50P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB50P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB50P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB50P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB50P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB50P4' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB50P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB50P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB50P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB50P5' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB50P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB51P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB51P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB51P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB51P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB51P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB51P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB51P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB51P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB51P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB51P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB51P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P4' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB51P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB51P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB51P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P5' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB51P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB51P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB51P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P6' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB51P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB52P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB52P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB52P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB52P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB52P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB52P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB52P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB52P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB52P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB52P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB52P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB52P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB52P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB52P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB52P4' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB52P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB53P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB53P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB53P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB53P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB54P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB54P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB54P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB54P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB54P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB54P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB54P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB54P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB54P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB54P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB54P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB54P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB54P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB54P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB54P4' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB54P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB54P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB54P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB54P5' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB54P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB54P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB54P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB54P6' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB54P6Column) = value
            End Set
        End Property
        
    End Class
    
End Class
