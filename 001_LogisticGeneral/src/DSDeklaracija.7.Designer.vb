Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracija
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DeklaracijaObracunRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NacinPlacanja() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaObracun.NacinPlacanjaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NacinPlacanja' in table 'DeklaracijaObracun' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaObracun.NacinPlacanjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVrstaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaObracun.VrstaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVrstaNull()
            Me(Me.tableDeklaracijaObracun.VrstaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOsnovicaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaObracun.OsnovicaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOsnovicaNull()
            Me(Me.tableDeklaracijaObracun.OsnovicaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStopaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaObracun.StopaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStopaNull()
            Me(Me.tableDeklaracijaObracun.StopaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIznosNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaObracun.IznosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIznosNull()
            Me(Me.tableDeklaracijaObracun.IznosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNacinPlacanjaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaObracun.NacinPlacanjaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNacinPlacanjaNull()
            Me(Me.tableDeklaracijaObracun.NacinPlacanjaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DeklaracijaRow
        Inherits Global.System.Data.DataRow
        
        Private tableDeklaracija As DeklaracijaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeklaracija = CType(Me.Table,DeklaracijaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDokumenta() As String
            Get
                Return CType(Me(Me.tableDeklaracija.BrojDokumentaColumn),String)
            End Get
            Set
                Me(Me.tableDeklaracija.BrojDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojOriginalDokumenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.BrojOriginalDokumentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojOriginalDokumenta' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.BrojOriginalDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrgJedID() As String
            Get
                Return CType(Me(Me.tableDeklaracija.OrgJedIDColumn),String)
            End Get
            Set
                Me(Me.tableDeklaracija.OrgJedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KorisnikID() As String
            Get
                Return CType(Me(Me.tableDeklaracija.KorisnikIDColumn),String)
            End Get
            Set
                Me(Me.tableDeklaracija.KorisnikIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipDokumenta() As Byte
            Get
                Return CType(Me(Me.tableDeklaracija.TipDokumentaColumn),Byte)
            End Get
            Set
                Me(Me.tableDeklaracija.TipDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPDStatus() As Integer
            Get
                Return CType(Me(Me.tableDeklaracija.EPDStatusColumn),Integer)
            End Get
            Set
                Me(Me.tableDeklaracija.EPDStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPDUpdate() As Byte
            Get
                Return CType(Me(Me.tableDeklaracija.EPDUpdateColumn),Byte)
            End Get
            Set
                Me(Me.tableDeklaracija.EPDUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrstaDokumentaID() As Integer
            Get
                Return CType(Me(Me.tableDeklaracija.VrstaDokumentaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDeklaracija.VrstaDokumentaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.Datum2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.Datum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pozicija() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.PozicijaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozicija' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.PozicijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Postupak() As Integer
            Get
                Return CType(Me(Me.tableDeklaracija.PostupakColumn),Integer)
            End Get
            Set
                Me(Me.tableDeklaracija.PostupakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecifikacijaVozila() As Byte
            Get
                Return CType(Me(Me.tableDeklaracija.SpecifikacijaVozilaColumn),Byte)
            End Get
            Set
                Me(Me.tableDeklaracija.SpecifikacijaVozilaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpisakPosiljke() As Boolean
            Get
                Return CType(Me(Me.tableDeklaracija.SpisakPosiljkeColumn),Boolean)
            End Get
            Set
                Me(Me.tableDeklaracija.SpisakPosiljkeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB1P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB1P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB1P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB1P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB1P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB1P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB1P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P4' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB1P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB2P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB2P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB2P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB2P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB2P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB2P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB2P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P4' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB2P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB2P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB2P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB2P5' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB2P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB3P1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB3P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB3P2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB3P2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB3P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB3P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB4P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB4P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB4P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB4P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB5P1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB5P1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB5P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB5P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB6P1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB6P1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB6P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB6P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB7P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB7P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB7P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB7P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB7P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB7P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB7P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB7P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB8P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB8P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB8P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB8P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB8P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB8P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB8P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB8P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB8P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB8P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB8P3' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB8P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB8P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB8P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB8P4' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB8P4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
