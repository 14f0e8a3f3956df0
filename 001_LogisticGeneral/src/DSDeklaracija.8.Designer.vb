Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracija
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DeklaracijaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB8P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB8P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB8P5' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB8P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB9P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB9P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB9P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB9P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB9P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB9P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB9P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB9P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB9P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB9P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB9P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB9P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB10P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB10P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB10P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB10P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB10P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB10P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB10P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB10P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB11P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB11P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB12P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB12P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB13P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB13P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB14P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB14P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB14P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB14P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB14P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB14P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB14P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14P4' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB14P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB14P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14P5' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB14P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14PP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB14PPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14PP' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB14PPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB15P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB15P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB15P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB15P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB15P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB15P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB15P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB15P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB15P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB15P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB15P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB15P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB16P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB16P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB16P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB16P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB17P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB17P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB17P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB17P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB17P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB17P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB18P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB18P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB18P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB18P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB18P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB18P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB18P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB18P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB18P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB18P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB18P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB18P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB19P1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB19P1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB19P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB19P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB20P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB20P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB20P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB20P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB20P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB20P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB21P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB21P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB21P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB21P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB21P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB21P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB21P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB21P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB21P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB21P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB21P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB21P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB22P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB22P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB22P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB22P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB22P2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB22P2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB22P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB22P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB23P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB23P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB23P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB23P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB24P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB24P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB24P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB24P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB24P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB24P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB24P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB24P2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
