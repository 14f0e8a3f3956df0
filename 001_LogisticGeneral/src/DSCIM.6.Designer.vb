Partial Public Class DSCIM
    Inherits Global.System.Data.DataSet

    Partial Public Class CIMRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB26P4() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB26P4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB26P4' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB26P4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB27P1() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB27P1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB27P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB27P1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB27P2() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB27P2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB27P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB27P2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB27P3() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB27P3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB27P3' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB27P3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB27P4() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB27P4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB27P4' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB27P4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB28P1() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB28P1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB28P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB28P1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB28P2() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB28P2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB28P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB28P2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB28P3() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB28P3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB28P3' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB28P3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB28P4() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB28P4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB28P4' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB28P4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB29P1() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB29P1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB29P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB29P1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB30P1() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB30P1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB30P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB30P1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB30P2() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB30P2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB30P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB30P2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB50P1() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB50P1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB50P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB50P1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB51P1() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB51P1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB51P1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB51P2() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB51P2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB51P2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB51P3() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB51P3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P3' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB51P3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB51P4() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB51P4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P4' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB51P4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB51P5() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB51P5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P5' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB51P5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB51P6() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB51P6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P6' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB51P6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB51P7() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB51P7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P7' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB51P7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB51P8() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB51P8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P8' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB51P8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB51P9() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB51P9Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB51P9' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB51P9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB56P1() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB56P1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB56P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB56P1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB57P1() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB57P1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB57P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB57P1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB57P2() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB57P2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB57P2' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB57P2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB57P3() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB57P3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB57P3' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB57P3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB58P1() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB58P1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB58P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB58P1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RUB59P1() As String
            Get
                Try
                    Return CType(Me(Me.tableCIM.RUB59P1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB59P1' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.RUB59P1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Izmena() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableCIM.IzmenaColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izmena' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.IzmenaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsBrojOriginalDokumentaNull() As Boolean
            Return Me.IsNull(Me.tableCIM.BrojOriginalDokumentaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetBrojOriginalDokumentaNull()
            Me(Me.tableCIM.BrojOriginalDokumentaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tableCIM.DatumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetDatumNull()
            Me(Me.tableCIM.DatumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsDatum2Null() As Boolean
            Return Me.IsNull(Me.tableCIM.Datum2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetDatum2Null()
            Me(Me.tableCIM.Datum2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsPozicijaNull() As Boolean
            Return Me.IsNull(Me.tableCIM.PozicijaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetPozicijaNull()
            Me(Me.tableCIM.PozicijaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsOpisNull() As Boolean
            Return Me.IsNull(Me.tableCIM.OpisColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetOpisNull()
            Me(Me.tableCIM.OpisColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsPostupakNull() As Boolean
            Return Me.IsNull(Me.tableCIM.PostupakColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetPostupakNull()
            Me(Me.tableCIM.PostupakColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tableCIM.NapomenaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetNapomenaNull()
            Me(Me.tableCIM.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB1P1Null() As Boolean
            Return Me.IsNull(Me.tableCIM.RUB1P1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB1P1Null()
            Me(Me.tableCIM.RUB1P1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB1P2Null() As Boolean
            Return Me.IsNull(Me.tableCIM.RUB1P2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB1P2Null()
            Me(Me.tableCIM.RUB1P2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB1P3Null() As Boolean
            Return Me.IsNull(Me.tableCIM.RUB1P3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB1P3Null()
            Me(Me.tableCIM.RUB1P3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB1P4Null() As Boolean
            Return Me.IsNull(Me.tableCIM.RUB1P4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB1P4Null()
            Me(Me.tableCIM.RUB1P4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB1P5Null() As Boolean
            Return Me.IsNull(Me.tableCIM.RUB1P5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRUB1P5Null()
            Me(Me.tableCIM.RUB1P5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRUB1P6Null() As Boolean
            Return Me.IsNull(Me.tableCIM.RUB1P6Column)
        End Function

    End Class

End Class
