Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracijaERP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DCVRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB10P4Null()
            Me(Me.tableDCV.RUB10P4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DCVBISRow
        Inherits Global.System.Data.DataRow
        
        Private tableDCVBIS As DCVBISDataTable
        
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
        
    End Class
    
End Class
