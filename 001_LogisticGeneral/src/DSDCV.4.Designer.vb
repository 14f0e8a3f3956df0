Option Strict Off
Option Explicit On

Partial Public Class DSDCV
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DCVBISRow
        Inherits Global.System.Data.DataRow
        
        Private tableDCVBIS As DCVBISDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13A1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB13A1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13A1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB13A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13A2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB13A2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13A2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB13A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13A3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB13A3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13A3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB13A3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13B1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB13B1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13B1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB13B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13B2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB13B2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13B2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB13B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13B3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB13B3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13B3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB13B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13C1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB13C1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13C1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB13C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13C2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB13C2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13C2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB13C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13C3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB13C3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13C3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB13C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14A1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB14A1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14A1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB14A1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14A2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB14A2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14A2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB14A2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14A3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB14A3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14A3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB14A3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14B1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB14B1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14B1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB14B1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14B2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB14B2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14B2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB14B2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14B3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB14B3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14B3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB14B3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14C1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB14C1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14C1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB14C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14C2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB14C2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14C2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB14C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14C3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB14C3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14C3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB14C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB14D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14D1' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB14D1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB14D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB14D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB14D2' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB14D2Column) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
