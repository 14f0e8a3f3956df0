Partial Public Class DSCMR
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CMRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCMR = CType(Me.Table,CMRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDokumenta() As String
            Get
                Return CType(Me(Me.tableCMR.BrojDokumentaColumn),String)
            End Get
            Set
                Me(Me.tableCMR.BrojDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojOriginalDokumenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.BrojOriginalDokumentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojOriginalDokumenta' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.BrojOriginalDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrgJedID() As String
            Get
                Return CType(Me(Me.tableCMR.OrgJedIDColumn),String)
            End Get
            Set
                Me(Me.tableCMR.OrgJedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KorisnikID() As String
            Get
                Return CType(Me(Me.tableCMR.KorisnikIDColumn),String)
            End Get
            Set
                Me(Me.tableCMR.KorisnikIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipDokumenta() As Byte
            Get
                Return CType(Me(Me.tableCMR.TipDokumentaColumn),Byte)
            End Get
            Set
                Me(Me.tableCMR.TipDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPDStatus() As Integer
            Get
                Return CType(Me(Me.tableCMR.EPDStatusColumn),Integer)
            End Get
            Set
                Me(Me.tableCMR.EPDStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrstaDokumentaID() As Integer
            Get
                Return CType(Me(Me.tableCMR.VrstaDokumentaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCMR.VrstaDokumentaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCMR.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCMR.Datum2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.Datum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pozicija() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.PozicijaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozicija' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.PozicijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Postupak() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCMR.PostupakColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postupak' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.PostupakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB1P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB1P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB1P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB1P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB1P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P3' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB1P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB1P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P4' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB1P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB1P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P5' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB1P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB1P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P6' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB1P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB1P7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P7' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB1P7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB2P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB2P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB2P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB2P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB2P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P3' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB2P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB2P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P4' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB2P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB2P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P5' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB2P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB3P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB3P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB3P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB3P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB3P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P3' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB3P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB3P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P4' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB3P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB3P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P5' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB3P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB4P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB4P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB4P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P2' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB4P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB5P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB5P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB5P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB5P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB6P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB6P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB6P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB6P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB7P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB7P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB7P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB7P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB8P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB8P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB8P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB8P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB9P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCMR.RUB9P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB9P1' in table 'CMR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCMR.RUB9P1Column) = value
            End Set
        End Property
    End Class
End Class
