Option Strict Off
Option Explicit On

Partial Public Class DSCIM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB12P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P4' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB12P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB12P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P5' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB12P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB12P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P6' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB12P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB12P7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P7' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB12P7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB12P8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P8' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB12P8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB13P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB13P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB14P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB14P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB14P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB14P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB15P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB15P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB15P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB15P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB16P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB16P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB16P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB16P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB16P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P3' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB16P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB16P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P4' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB16P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB16P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P5' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB16P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB16P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P6' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB16P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB16P7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P7' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB16P7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB17P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB17P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB18P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB18P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB18P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB18P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB20P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB20P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB20P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB20P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB20P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P3' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB20P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB20P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P4' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB20P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB20P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P5' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB20P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB20P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P6' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB20P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB20P7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P7' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB20P7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB20P8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P8' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB20P8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB21P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB21P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB21P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB21P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB22P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB22P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB22P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB22P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB23P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB23P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB23P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB23P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB24P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB24P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB24P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB24P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB24P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB24P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB24P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB24P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB24P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB24P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB24P3' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB24P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB24P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB24P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB24P4' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB24P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB24P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB24P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB24P5' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB24P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB24P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB24P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB24P6' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB24P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB25P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB25P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB25P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB25P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB26P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB26P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB26P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB26P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB26P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB26P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB26P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB26P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB26P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB26P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB26P3' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB26P3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
