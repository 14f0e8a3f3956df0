Partial Public Class DSCIM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CIMRow
        Inherits Global.System.Data.DataRow
        
        Private tableCIM As CIMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPDStatus() As Integer
            Get
                Return CType(Me(Me.tableCIM.EPDStatusColumn),Integer)
            End Get
            Set
                Me(Me.tableCIM.EPDStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrstaDokumentaID() As Integer
            Get
                Return CType(Me(Me.tableCIM.VrstaDokumentaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCIM.VrstaDokumentaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCIM.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCIM.Datum2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.Datum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pozicija() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.PozicijaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozicija' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.PozicijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Postupak() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCIM.PostupakColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postupak' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.PostupakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB1P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB1P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB1P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB1P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB1P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P3' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB1P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB1P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P4' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB1P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB1P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P5' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB1P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB1P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P6' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB1P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB1P7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P7' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB1P7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB1P8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P8' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB1P8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB1P9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P9' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB1P9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB2P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB2P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB3P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB3P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB4P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB4P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB4P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB4P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB4P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P3' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB4P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB4P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P4' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB4P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB4P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P5' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB4P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB4P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P6' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB4P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB4P7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P7' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB4P7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB4P8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P8' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB4P8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB4P9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P9' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB4P9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB5P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB5P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB5P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB5P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB6P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB6P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB6P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB6P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB7P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB7P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB7P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB7P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB8P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB8P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB8P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB8P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB9P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB9P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB9P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB9P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB10P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB10P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB10P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB10P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB10P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB10P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB10P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB10P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB10P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB10P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB10P3' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB10P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB11P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB11P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB12P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB12P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB12P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB12P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.RUB12P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P3' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB12P3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
