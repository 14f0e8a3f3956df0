Partial Public Class DSNalogSS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NalogSSRow
        Inherits Global.System.Data.DataRow
        
        Private tableNalogSS As NalogSSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrimedbaIzvrsilac() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PrimedbaIzvrsilacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrimedbaIzvrsilac' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PrimedbaIzvrsilacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CIRoba() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.CIRobaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIRoba' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.CIRobaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CIRobaNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.CIRobaNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIRobaNaziv' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.CIRobaNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DatumKreiranja() As Date
            Get
                Return CType(Me(Me.tableNalogSS.DatumKreiranjaColumn),Date)
            End Get
            Set
                Me(Me.tableNalogSS.DatumKreiranjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ERPStatus() As Byte
            Get
                Return CType(Me(Me.tableNalogSS.ERPStatusColumn),Byte)
            End Get
            Set
                Me(Me.tableNalogSS.ERPStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AzuriranERP() As Byte
            Get
                Return CType(Me(Me.tableNalogSS.AzuriranERPColumn),Byte)
            End Get
            Set
                Me(Me.tableNalogSS.AzuriranERPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrstaNalogaID() As Integer
            Get
                Return CType(Me(Me.tableNalogSS.VrstaNalogaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNalogSS.VrstaNalogaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Postupak() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PostupakColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postupak' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PostupakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TarifnaOznaka() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.TarifnaOznakaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TarifnaOznaka' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.TarifnaOznakaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrethIsprava1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PrethIsprava1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrethIsprava1' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PrethIsprava1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrethIsprava2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PrethIsprava2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrethIsprava2' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PrethIsprava2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrethIsprava3() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PrethIsprava3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrethIsprava3' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PrethIsprava3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrethIsprava4() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PrethIsprava4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrethIsprava4' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PrethIsprava4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrethIsprava5() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PrethIsprava5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrethIsprava5' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PrethIsprava5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojSpecifikacije() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.BrojSpecifikacijeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojSpecifikacije' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.BrojSpecifikacijeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipNaloga() As Integer
            Get
                Return CType(Me(Me.tableNalogSS.TipNalogaColumn),Integer)
            End Get
            Set
                Me(Me.tableNalogSS.TipNalogaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SifraGaran() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.SifraGaranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SifraGaran' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.SifraGaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PIBGaran() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PIBGaranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIBGaran' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PIBGaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CIGaran() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.CIGaranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIGaran' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.CIGaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojGaran() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.BrojGaranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojGaran' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.BrojGaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GodinaGaran() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.GodinaGaranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GodinaGaran' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.GodinaGaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NamenaUvoza() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.NamenaUvozaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NamenaUvoza' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.NamenaUvozaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrstaSTP() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.VrstaSTPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VrstaSTP' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.VrstaSTPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.JMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JM' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.JMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Kolicina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.KolicinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kolicina' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.KolicinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Skladiste1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.Skladiste1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Skladiste1' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.Skladiste1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Skladiste2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.Skladiste2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Skladiste2' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.Skladiste2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Skladiste3() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.Skladiste3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Skladiste3' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.Skladiste3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Skladiste4() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.Skladiste4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Skladiste4' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.Skladiste4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecVozila() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.SpecVozilaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecVozila' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.SpecVozilaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecIsprava() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.SpecIspravaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecIsprava' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.SpecIspravaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusNaloga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.StatusNalogaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusNaloga' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.StatusNalogaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojJCI() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.BrojJCIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojJCI' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.BrojJCIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NaTockovima() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.NaTockovimaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaTockovima' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.NaTockovimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojPrijaveVozila() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.BrojPrijaveVozilaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojPrijaveVozila' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.BrojPrijaveVozilaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOpisNull() As Boolean
            Return Me.IsNull(Me.tableNalogSS.OpisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOpisNull()
            Me(Me.tableNalogSS.OpisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOJIzvrsNull() As Boolean
            Return Me.IsNull(Me.tableNalogSS.OJIzvrsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOJIzvrsNull()
            Me(Me.tableNalogSS.OJIzvrsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReferentCarIDNull() As Boolean
            Return Me.IsNull(Me.tableNalogSS.ReferentCarIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReferentCarIDNull()
            Me(Me.tableNalogSS.ReferentCarIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKontrolnikNull() As Boolean
            Return Me.IsNull(Me.tableNalogSS.KontrolnikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKontrolnikNull()
            Me(Me.tableNalogSS.KontrolnikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIzvrsilacIDNull() As Boolean
            Return Me.IsNull(Me.tableNalogSS.IzvrsilacIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIzvrsilacIDNull()
            Me(Me.tableNalogSS.IzvrsilacIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReferentKomImeNull() As Boolean
            Return Me.IsNull(Me.tableNalogSS.ReferentKomImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReferentKomImeNull()
            Me(Me.tableNalogSS.ReferentKomImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReferentCarImeNull() As Boolean
            Return Me.IsNull(Me.tableNalogSS.ReferentCarImeColumn)
        End Function
        
    End Class
    
End Class
