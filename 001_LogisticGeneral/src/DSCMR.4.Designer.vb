Option Strict Off
Option Explicit On

Partial Public Class DSCMR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CMRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB10P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB10P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB10P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB10P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB11P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB11P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB12P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB12P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBRAZP1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUBRAZP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBRAZP1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUBRAZP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBRAZP2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUBRAZP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBRAZP2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUBRAZP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBBRP1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUBBRP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBBRP1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUBBRP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBBRP2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUBBRP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBBRP2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUBBRP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBSLP1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUBSLP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBSLP1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUBSLP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBSLP2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUBSLP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBSLP2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUBSLP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBADRP1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUBADRP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBADRP1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUBADRP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBADRP2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUBADRP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBADRP2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUBADRP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB13P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB13P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB14P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB14P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB14P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14P2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB14P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB15P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB15P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB15P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB15P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB15P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB15P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB15P2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB15P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB16P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB16P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB16P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB16P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB16P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P3' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB16P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB16P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P4' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB16P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB16P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P5' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB16P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB17P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB17P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB17P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17P2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB17P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB17P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17P3' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB17P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB17P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17P4' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB17P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB17P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17P5' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB17P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB18P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB18P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB18P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB18P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB18P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB18P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB18P2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB18P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB18P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB18P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB18P3' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB18P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB19P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB19P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB19P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB19P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB20P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB20P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB20P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB20P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB20P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P3' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB20P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB20P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P4' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB20P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB20P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P5' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB20P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB20P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P6' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB20P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB20P7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P7' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB20P7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB20P8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P8' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB20P8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB20P9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P9' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB20P9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
