Option Strict Off
Option Explicit On

Partial Public Class DSDCV
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DCVBISRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB24P3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUB24P3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB24P3' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUB24P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBRedniBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUBRedniBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBRedniBroj' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUBRedniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBIznosValuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUBIznosValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBIznosValuta' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUBIznosValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUBKursValuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableDCVBIS.RUBKursValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUBKursValuta' in table 'DCVBIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCVBIS.RUBKursValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBSB2Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUBSB2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBSB2Null()
            Me(Me.tableDCVBIS.RUBSB2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBNP1Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUBNP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBNP1Null()
            Me(Me.tableDCVBIS.RUBNP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBNP2Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUBNP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBNP2Null()
            Me(Me.tableDCVBIS.RUBNP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUBNP3Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUBNP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUBNP3Null()
            Me(Me.tableDCVBIS.RUBNP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB11A1Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB11A1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB11A1Null()
            Me(Me.tableDCVBIS.RUB11A1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB11A2Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB11A2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB11A2Null()
            Me(Me.tableDCVBIS.RUB11A2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB11A3Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB11A3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB11A3Null()
            Me(Me.tableDCVBIS.RUB11A3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB11B1Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB11B1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB11B1Null()
            Me(Me.tableDCVBIS.RUB11B1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB11B2Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB11B2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB11B2Null()
            Me(Me.tableDCVBIS.RUB11B2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB11B3Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB11B3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB11B3Null()
            Me(Me.tableDCVBIS.RUB11B3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB11C1Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB11C1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB11C1Null()
            Me(Me.tableDCVBIS.RUB11C1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB11C2Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB11C2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB11C2Null()
            Me(Me.tableDCVBIS.RUB11C2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB11C3Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB11C3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB11C3Null()
            Me(Me.tableDCVBIS.RUB11C3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB12P1Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB12P1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB12P1Null()
            Me(Me.tableDCVBIS.RUB12P1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB12P2Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB12P2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB12P2Null()
            Me(Me.tableDCVBIS.RUB12P2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB12P3Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB12P3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRUB12P3Null()
            Me(Me.tableDCVBIS.RUB12P3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRUB13A1Null() As Boolean
            Return Me.IsNull(Me.tableDCVBIS.RUB13A1Column)
        End Function
        
    End Class
    
End Class
