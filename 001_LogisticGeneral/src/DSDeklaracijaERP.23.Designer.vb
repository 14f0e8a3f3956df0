Partial Public Class DSDeklaracijaERP
    Inherits Global.System.Data.DataSet

    Partial Public Class DeklaracijaNaimenovanjeRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB38P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB38P1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB38P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB38P1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB39P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB39P1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB39P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB39P1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB39P2Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB39P2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB39P2Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB39P2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB40P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB40P1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB40P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB40P1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB40P2Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB40P2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB40P2Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB40P2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB40P3Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB40P3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB40P3Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB40P3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB40P4Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB40P4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB40P4Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB40P4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB40P5Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB40P5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB40P5Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB40P5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB41P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB41P1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB41P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB41P1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB42P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB42P1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB42P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB42P1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB43P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB43P1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB43P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB43P1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB44P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB44P1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB44P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB44P1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB45P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB45P1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB45P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB45P1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB46P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB46P1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB46P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB46P1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB47P1Null() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.RUB47P1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB47P1Null()
            Me(Me.tableDeklaracijaNaimenovanje.RUB47P1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsSifraAkcizaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaNaimenovanje.SifraAkcizaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetSifraAkcizaNull()
            Me(Me.tableDeklaracijaNaimenovanje.SifraAkcizaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DeklaracijaObracunRow
        Inherits Global.System.Data.DataRow

        Private tableDeklaracijaObracun As DeklaracijaObracunDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeklaracijaObracun = CType(Me.Table, DeklaracijaObracunDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property BrojDeklaracije() As String
            Get
                Return CType(Me(Me.tableDeklaracijaObracun.BrojDeklaracijeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableDeklaracijaObracun.BrojDeklaracijeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property NaimRbr() As Integer
            Get
                Return CType(Me(Me.tableDeklaracijaObracun.NaimRbrColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableDeklaracijaObracun.NaimRbrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RedniBroj() As Integer
            Get
                Return CType(Me(Me.tableDeklaracijaObracun.RedniBrojColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableDeklaracijaObracun.RedniBrojColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Vrsta() As String
            Get
                Try
                    Return CType(Me(Me.tableDeklaracijaObracun.VrstaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrsta' in table 'DeklaracijaObracun' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDeklaracijaObracun.VrstaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Osnovica() As String
            Get
                Try
                    Return CType(Me(Me.tableDeklaracijaObracun.OsnovicaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Osnovica' in table 'DeklaracijaObracun' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDeklaracijaObracun.OsnovicaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Stopa() As String
            Get
                Try
                    Return CType(Me(Me.tableDeklaracijaObracun.StopaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stopa' in table 'DeklaracijaObracun' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDeklaracijaObracun.StopaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Iznos() As String
            Get
                Try
                    Return CType(Me(Me.tableDeklaracijaObracun.IznosColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos' in table 'DeklaracijaObracun' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDeklaracijaObracun.IznosColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property NacinPlacanja() As String
            Get
                Try
                    Return CType(Me(Me.tableDeklaracijaObracun.NacinPlacanjaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NacinPlacanja' in table 'DeklaracijaObracun' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDeklaracijaObracun.NacinPlacanjaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsVrstaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaObracun.VrstaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetVrstaNull()
            Me(Me.tableDeklaracijaObracun.VrstaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsOsnovicaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaObracun.OsnovicaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetOsnovicaNull()
            Me(Me.tableDeklaracijaObracun.OsnovicaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsStopaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaObracun.StopaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetStopaNull()
            Me(Me.tableDeklaracijaObracun.StopaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsIznosNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaObracun.IznosColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetIznosNull()
            Me(Me.tableDeklaracijaObracun.IznosColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsNacinPlacanjaNull() As Boolean
            Return Me.IsNull(Me.tableDeklaracijaObracun.NacinPlacanjaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetNacinPlacanjaNull()
            Me(Me.tableDeklaracijaObracun.NacinPlacanjaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class ERPPrimalacRow
        Inherits Global.System.Data.DataRow

        Private tableERPPrimalac As ERPPrimalacDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableERPPrimalac = CType(Me.Table, ERPPrimalacDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property OrgJedID() As String
            Get
                Return CType(Me(Me.tableERPPrimalac.OrgJedIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableERPPrimalac.OrgJedIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property BrojDokumenta() As String
            Get
                Return CType(Me(Me.tableERPPrimalac.BrojDokumentaColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableERPPrimalac.BrojDokumentaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Status() As Boolean
            Get
                Return CType(Me(Me.tableERPPrimalac.StatusColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableERPPrimalac.StatusColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class NaimPrilozeneIspraveRow
        Inherits Global.System.Data.DataRow

        Private tableNaimPrilozeneIsprave As NaimPrilozeneIspraveDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNaimPrilozeneIsprave = CType(Me.Table, NaimPrilozeneIspraveDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property BrojDeklaracije() As String
            Get
                Return CType(Me(Me.tableNaimPrilozeneIsprave.BrojDeklaracijeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableNaimPrilozeneIsprave.BrojDeklaracijeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property NaimRBr() As Integer
            Get
                Return CType(Me(Me.tableNaimPrilozeneIsprave.NaimRBrColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableNaimPrilozeneIsprave.NaimRBrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RedniBroj() As Integer
            Get
                Return CType(Me(Me.tableNaimPrilozeneIsprave.RedniBrojColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableNaimPrilozeneIsprave.RedniBrojColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Sifra() As String
            Get
                Try
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.SifraColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sifra' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableNaimPrilozeneIsprave.SifraColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Zbirni() As String
            Get
                Try
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.ZbirniColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zbirni' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableNaimPrilozeneIsprave.ZbirniColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property OriginalDok() As String
            Get
                Try
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.OriginalDokColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalDok' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableNaimPrilozeneIsprave.OriginalDokColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Iznos() As String
            Get
                Try
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.IznosColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableNaimPrilozeneIsprave.IznosColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CI() As String
            Get
                Try
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.CIColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CI' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableNaimPrilozeneIsprave.CIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property VrstaIsprave() As String
            Get
                Try
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.VrstaIspraveColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VrstaIsprave' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableNaimPrilozeneIsprave.VrstaIspraveColumn) = value
            End Set
        End Property
    End Class

End Class
