Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracijaEPD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NaimPrilozeneIspraveRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Godina() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.GodinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Godina' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.GodinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Proizvod() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.ProizvodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proizvod' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.ProizvodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.DatumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.PIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIB' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.PIBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Valuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.ValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valuta' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.ValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSifraNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.SifraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSifraNull()
            Me(Me.tableNaimPrilozeneIsprave.SifraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsZbirniNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.ZbirniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetZbirniNull()
            Me(Me.tableNaimPrilozeneIsprave.ZbirniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriginalDokNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.OriginalDokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOriginalDokNull()
            Me(Me.tableNaimPrilozeneIsprave.OriginalDokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIznosNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.IznosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIznosNull()
            Me(Me.tableNaimPrilozeneIsprave.IznosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCINull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.CIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCINull()
            Me(Me.tableNaimPrilozeneIsprave.CIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVrstaIspraveNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.VrstaIspraveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVrstaIspraveNull()
            Me(Me.tableNaimPrilozeneIsprave.VrstaIspraveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrojDokNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.BrojDokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrojDokNull()
            Me(Me.tableNaimPrilozeneIsprave.BrojDokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGodinaNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.GodinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGodinaNull()
            Me(Me.tableNaimPrilozeneIsprave.GodinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProizvodNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.ProizvodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProizvodNull()
            Me(Me.tableNaimPrilozeneIsprave.ProizvodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDatumNull()
            Me(Me.tableNaimPrilozeneIsprave.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPIBNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.PIBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPIBNull()
            Me(Me.tableNaimPrilozeneIsprave.PIBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValutaNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.ValutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValutaNull()
            Me(Me.tableNaimPrilozeneIsprave.ValutaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SpecifikacijaVozilaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSpecifikacijaVozila As SpecifikacijaVozilaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpecifikacijaVozila = CType(Me.Table,SpecifikacijaVozilaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDeklaracije() As String
            Get
                Return CType(Me(Me.tableSpecifikacijaVozila.BrojDeklaracijeColumn),String)
            End Get
            Set
                Me(Me.tableSpecifikacijaVozila.BrojDeklaracijeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedniBroj() As Integer
            Get
                Return CType(Me(Me.tableSpecifikacijaVozila.RedniBrojColumn),Integer)
            End Get
            Set
                Me(Me.tableSpecifikacijaVozila.RedniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaVozila.RegBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegBroj' in table 'SpecifikacijaVozila' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaVozila.RegBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegBrojPrikolice() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaVozila.RegBrojPrikoliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegBrojPrikolice' in table 'SpecifikacijaVozila' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaVozila.RegBrojPrikoliceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Zemlja() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaVozila.ZemljaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zemlja' in table 'SpecifikacijaVozila' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaVozila.ZemljaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRegBrojNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaVozila.RegBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRegBrojNull()
            Me(Me.tableSpecifikacijaVozila.RegBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRegBrojPrikoliceNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaVozila.RegBrojPrikoliceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRegBrojPrikoliceNull()
            Me(Me.tableSpecifikacijaVozila.RegBrojPrikoliceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsZemljaNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaVozila.ZemljaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetZemljaNull()
            Me(Me.tableSpecifikacijaVozila.ZemljaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SpecifikacijaIspravaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSpecifikacijaIsprava As SpecifikacijaIspravaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpecifikacijaIsprava = CType(Me.Table,SpecifikacijaIspravaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDeklaracije() As String
            Get
                Return CType(Me(Me.tableSpecifikacijaIsprava.BrojDeklaracijeColumn),String)
            End Get
            Set
                Me(Me.tableSpecifikacijaIsprava.BrojDeklaracijeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RBNaimenovanje() As Integer
            Get
                Return CType(Me(Me.tableSpecifikacijaIsprava.RBNaimenovanjeColumn),Integer)
            End Get
            Set
                Me(Me.tableSpecifikacijaIsprava.RBNaimenovanjeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedniBroj() As Integer
            Get
                Return CType(Me(Me.tableSpecifikacijaIsprava.RedniBrojColumn),Integer)
            End Get
            Set
                Me(Me.tableSpecifikacijaIsprava.RedniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CarinskaIspostava() As String
            Get
                Return CType(Me(Me.tableSpecifikacijaIsprava.CarinskaIspostavaColumn),String)
            End Get
            Set
                Me(Me.tableSpecifikacijaIsprava.CarinskaIspostavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrstaIsprave() As String
            Get
                Return CType(Me(Me.tableSpecifikacijaIsprava.VrstaIspraveColumn),String)
            End Get
            Set
                Me(Me.tableSpecifikacijaIsprava.VrstaIspraveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojIsprave() As String
            Get
                Return CType(Me(Me.tableSpecifikacijaIsprava.BrojIspraveColumn),String)
            End Get
            Set
                Me(Me.tableSpecifikacijaIsprava.BrojIspraveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Godina() As String
            Get
                Return CType(Me(Me.tableSpecifikacijaIsprava.GodinaColumn),String)
            End Get
            Set
                Me(Me.tableSpecifikacijaIsprava.GodinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Naimenovanje() As Integer
            Get
                Return CType(Me(Me.tableSpecifikacijaIsprava.NaimenovanjeColumn),Integer)
            End Get
            Set
                Me(Me.tableSpecifikacijaIsprava.NaimenovanjeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrutoMasa() As Decimal
            Get
                Return CType(Me(Me.tableSpecifikacijaIsprava.BrutoMasaColumn),Decimal)
            End Get
            Set
                Me(Me.tableSpecifikacijaIsprava.BrutoMasaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojKoleta() As Integer
            Get
                Return CType(Me(Me.tableSpecifikacijaIsprava.BrojKoletaColumn),Integer)
            End Get
            Set
                Me(Me.tableSpecifikacijaIsprava.BrojKoletaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaIsprava.MRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRN' in table 'SpecifikacijaIsprava' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaIsprava.MRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMRNNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaIsprava.MRNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMRNNull()
            Me(Me.tableSpecifikacijaIsprava.MRNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NAPPorukaRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAPPoruka As NAPPorukaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAPPoruka = CType(Me.Table,NAPPorukaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PorukaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAPPoruka.PorukaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorukaID' in table 'NAPPoruka' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAPPoruka.PorukaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Operacija() As String
            Get
                Return CType(Me(Me.tableNAPPoruka.OperacijaColumn),String)
            End Get
            Set
                Me(Me.tableNAPPoruka.OperacijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MessageID() As String
            Get
                Return CType(Me(Me.tableNAPPoruka.MessageIDColumn),String)
            End Get
            Set
                Me(Me.tableNAPPoruka.MessageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipPoruke() As String
            Get
                Return CType(Me(Me.tableNAPPoruka.TipPorukeColumn),String)
            End Get
            Set
                Me(Me.tableNAPPoruka.TipPorukeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rezultat() As String
            Get
                Return CType(Me(Me.tableNAPPoruka.RezultatColumn),String)
            End Get
            Set
                Me(Me.tableNAPPoruka.RezultatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SifraPoruke() As String
            Get
                Return CType(Me(Me.tableNAPPoruka.SifraPorukeColumn),String)
            End Get
            Set
                Me(Me.tableNAPPoruka.SifraPorukeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Opis() As String
            Get
                Return CType(Me(Me.tableNAPPoruka.OpisColumn),String)
            End Get
            Set
                Me(Me.tableNAPPoruka.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Return CType(Me(Me.tableNAPPoruka.DatumColumn),Date)
            End Get
            Set
                Me(Me.tableNAPPoruka.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DatumNAP() As Date
            Get
                Return CType(Me(Me.tableNAPPoruka.DatumNAPColumn),Date)
            End Get
            Set
                Me(Me.tableNAPPoruka.DatumNAPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
