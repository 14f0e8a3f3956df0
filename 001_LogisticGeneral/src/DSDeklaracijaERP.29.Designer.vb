Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracijaERP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DCVBISRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB14D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14D3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB14D3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB15P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB15P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB15P1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB15P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB15P2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB15P2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB15P2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB15P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB15P3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB15P3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB15P3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB15P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB16P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB16P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB16P2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB16P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB16P3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB16P3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB16P3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB16P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB17P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17P1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB17P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17A1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB17A1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17A1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB17A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17A2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB17A2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17A2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB17A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17A3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB17A3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17A3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB17A3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17B1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB17B1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17B1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB17B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17B2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB17B2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17B2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB17B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17B3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB17B3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17B3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB17B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17C1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB17C1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17C1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB17C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17C2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB17C2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17C2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB17C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB17C3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB17C3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB17C3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB17C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB18P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB18P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB18P1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB18P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB18P2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB18P2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB18P2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB18P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB18P3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB18P3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB18P3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB18P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB19P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB19P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB19P1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB19P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB19P2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB19P2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB19P2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB19P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB19P3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB19P3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB19P3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB19P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB20P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB20P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB20P2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB20P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB20P3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB20P3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB20P3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB20P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB21N1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB21N1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB21N1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB21N1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB21P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB21P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB21P1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB21P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB21P2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB21P2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB21P2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB21P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB21P3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB21P3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB21P3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB21P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB22P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB22P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB22P1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB22P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB22P2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB22P2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB22P2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB22P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB22P3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB22P3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB22P3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB22P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB23P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB23P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB23P1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB23P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB23P2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB23P2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB23P2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB23P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB23P3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB23P3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB23P3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB23P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB24P1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB24P1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB24P1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB24P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB24P2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB24P2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB24P2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB24P2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
