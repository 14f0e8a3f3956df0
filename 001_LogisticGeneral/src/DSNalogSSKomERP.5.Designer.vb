Partial Public Class DSNalogSSKomERP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NalogSSRow
        Inherits Global.System.Data.DataRow
        
        Private tableNalogSS As NalogSSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KorisnikAdresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.KorisnikAdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorisnikAdresa' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.KorisnikAdresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KorisnikZemlja() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.KorisnikZemljaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorisnikZemlja' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.KorisnikZemljaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProdavacPIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ProdavacPIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdavacPIB' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ProdavacPIBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProdavacNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ProdavacNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdavacNaziv' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ProdavacNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProdavacAdresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ProdavacAdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdavacAdresa' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ProdavacAdresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProdavacZemlja() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ProdavacZemljaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdavacZemlja' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ProdavacZemljaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrstaRobe() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.VrstaRobeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VrstaRobe' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.VrstaRobeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PakovanjeBroj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PakovanjeBrojColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PakovanjeBroj' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PakovanjeBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PakovanjeVrsta() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PakovanjeVrstaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PakovanjeVrsta' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PakovanjeVrstaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrutoTezina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.BrutoTezinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrutoTezina' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.BrutoTezinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetoTezina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.NetoTezinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetoTezina' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.NetoTezinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrednostIznos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.VrednostIznosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VrednostIznos' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.VrednostIznosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrednostValuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.VrednostValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VrednostValuta' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.VrednostValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParitetSifra() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ParitetSifraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParitetSifra' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ParitetSifraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParitetMesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ParitetMestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParitetMesto' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ParitetMestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PSredstvo() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PSredstvoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSredstvo' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PSredstvoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PSPrikolica() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PSPrikolicaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSPrikolica' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PSPrikolicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PSVrsta() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PSVrstaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSVrsta' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PSVrstaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PSZemlja() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PSZemljaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSZemlja' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PSZemljaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZemljaPorekla() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ZemljaPoreklaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZemljaPorekla' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ZemljaPoreklaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZemljaOtpreme() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ZemljaOtpremeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZemljaOtpreme' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ZemljaOtpremeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrimedbaCR() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PrimedbaCRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrimedbaCR' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PrimedbaCRColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
