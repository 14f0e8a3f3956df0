Option Strict Off
Option Explicit On

Partial Public Class DSTarifa
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vCarinskaTarifaRow
        Inherits Global.System.Data.DataRow
        
        Private tablevCarinskaTarifa As vCarinskaTarifaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SStpDatumDO() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.SStpDatumDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SStpDatumDO' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.SStpDatumDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CTID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.CTIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CTID' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.CTIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AkcizaProcenat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.AkcizaProcenatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AkcizaProcenat' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.AkcizaProcenatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EUPovlastica() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.EUPovlasticaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EUPovlastica' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.EUPovlasticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EUPovlasticaIznos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.EUPovlasticaIznosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EUPovlasticaIznos' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.EUPovlasticaIznosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EUStopa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.EUStopaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EUStopa' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.EUStopaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.ALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.ALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.BAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BA' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.BAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.MKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MK' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.MKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.MDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.MDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.HRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HR' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.HRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.CGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CG' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.CGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UN1244() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.UN1244Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UN1244' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.UN1244Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.RUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RU' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.RUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BLR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.BLRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLR' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.BLRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.TRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TR' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.TRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.TRPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.TRPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.ISLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISL' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.ISLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISLPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.ISLPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISLPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.ISLPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NOR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.NORColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOR' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.NORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NORPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.NORPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NORPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.NORPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.CHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CH' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.CHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CHPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.CHPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.CHPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.LIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LI' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.LIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LIPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.LIPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LIPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.LIPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ALPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.ALPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.ALPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BAPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.BAPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.BAPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MKPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.MKPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MKPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.MKPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MDPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.MDPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.MDPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CGPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.CGPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.CGPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KSPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.KSPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.KSPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.RUPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.RUPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BLRPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.BLRPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLRPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.BLRPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.GBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GB' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.GBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GBPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.GBPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GBPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.GBPovlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.KZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KZ' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.KZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KZPovl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.KZPovlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KZPovl' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.KZPovlColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
