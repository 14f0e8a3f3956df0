Option Strict Off
Option Explicit On

Partial Public Class DSFBL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableFBL As FBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Izmena() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFBL.IzmenaColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izmena' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.IzmenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R1P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R1P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R1P1' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R1P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R1P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R1P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R1P2' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R1P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R1P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R1P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R1P3' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R1P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R1P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R1P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R1P4' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R1P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R1P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R1P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R1P5' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R1P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R2P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R2P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R2P1' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R2P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R2P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R2P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R2P2' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R2P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R2P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R2P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R2P3' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R2P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R2P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R2P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R2P4' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R2P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R2P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R2P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R2P5' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R2P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R3P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R3P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R3P1' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R3P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R3P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R3P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R3P2' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R3P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R3P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R3P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R3P3' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R3P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R3P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R3P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R3P4' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R3P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R3P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R3P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R3P5' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R3P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P1' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P2' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P3' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P4' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P5' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P6' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P7' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P8' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P9' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P10() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P10' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P11() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P11' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P12() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P12' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R4P13() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R4P13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R4P13' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R4P13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R5P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R5P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R5P1' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R5P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R6P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R6P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R6P1' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R6P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R7P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R7P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R7P1' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R7P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R8P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R8P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R8P1' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R8P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R10P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R10P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R10P1' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R10P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R10P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R10P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R10P2' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R10P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R10P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R10P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R10P3' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R10P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R10P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R10P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R10P4' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R10P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R10P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R10P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R10P5' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R10P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R10P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R10P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R10P6' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R10P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R10P7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFBL.R10P7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R10P7' in table 'FBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFBL.R10P7Column) = value
            End Set
        End Property
        
    End Class
    
End Class
