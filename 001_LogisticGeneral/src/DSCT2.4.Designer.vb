Option Strict Off
Option Explicit On

Partial Public Class DSCT2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CT2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB2P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P3' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB2P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB2P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P4' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB2P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB3P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P1' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB3P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB3P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P2' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB3P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB3P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P3' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB3P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB3P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P4' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB3P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB3P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P5' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB3P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB3P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P6' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB3P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB4P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P1' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB4P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB4P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P2' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB4P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB5P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB5P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB5P1' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB5P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB5P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB5P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB5P2' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB5P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB5P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB5P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB5P3' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB5P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB5P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB5P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB5P4' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB5P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB5P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB5P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB5P5' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB5P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB5P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB5P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB5P6' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB5P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB6P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB6P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB6P1' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB6P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB7P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB7P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB7P1' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB7P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB8P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB8P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB8P1' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB8P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB9P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB9P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB9P1' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB9P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB10P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB10P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB10P1' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB10P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB11P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11P1' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB11P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB12P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P1' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB12P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB12P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P2' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB12P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB12P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P3' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB12P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB12P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P4' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB12P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB12P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P5' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB12P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB12P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P6' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB12P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB12P7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P7' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB12P7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB13P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13P1' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB13P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB13P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13P2' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB13P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB13P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13P3' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB13P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB13P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13P4' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB13P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB13P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2.RUB13P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB13P5' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.RUB13P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Izmena() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCT2.IzmenaColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izmena' in table 'CT2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2.IzmenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrojOriginalDokumentaNull() As Boolean
            Return Me.IsNull(Me.tableCT2.BrojOriginalDokumentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrojOriginalDokumentaNull()
            Me(Me.tableCT2.BrojOriginalDokumentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tableCT2.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDatumNull()
            Me(Me.tableCT2.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDatum2Null() As Boolean
            Return Me.IsNull(Me.tableCT2.Datum2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDatum2Null()
            Me(Me.tableCT2.Datum2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPozicijaNull() As Boolean
            Return Me.IsNull(Me.tableCT2.PozicijaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPozicijaNull()
            Me(Me.tableCT2.PozicijaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOpisNull() As Boolean
            Return Me.IsNull(Me.tableCT2.OpisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOpisNull()
            Me(Me.tableCT2.OpisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPostupakNull() As Boolean
            Return Me.IsNull(Me.tableCT2.PostupakColumn)
        End Function
        
    End Class
    
End Class
