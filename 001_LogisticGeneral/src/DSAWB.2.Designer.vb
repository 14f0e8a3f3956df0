Partial Public Class DSAWB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AWBRow
        Inherits Global.System.Data.DataRow
        
        Private tableAWB As AWBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KgLbR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.KgLbR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KgLbR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.KgLbR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RateClassR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.RateClassR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateClassR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.RateClassR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommodityR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.CommodityR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommodityR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.CommodityR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChWeightR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ChWeightR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChWeightR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ChWeightR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RateR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.RateR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.RateR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.TotalR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.TotalR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.TotalR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.TotalR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NatQuanGoodsR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.NatQuanGoodsR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NatQuanGoodsR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.NatQuanGoodsR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrepaidR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.PrepaidR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrepaidR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.PrepaidR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CollectR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.CollectR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.CollectR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthChrAgentR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.OthChrAgentR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthChrAgentR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.OthChrAgentR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthChrAgentR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.OthChrAgentR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OthChrAgentR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.OthChrAgentR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OuthChrCarrierR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.OuthChrCarrierR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OuthChrCarrierR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.OuthChrCarrierR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OuthChrCarrierR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.OuthChrCarrierR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OuthChrCarrierR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.OuthChrCarrierR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalPrepaidR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.TotalPrepaidR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPrepaidR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.TotalPrepaidR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalCollectR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.TotalCollectR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCollectR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.TotalCollectR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherChrR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.OtherChrR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherChrR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.OtherChrR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SngShipperR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.SngShipperR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SngShipperR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.SngShipperR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExecDateR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ExecDateR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecDateR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ExecDateR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExecPlcR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ExecPlcR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecPlcR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ExecPlcR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SignatureR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.SignatureR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SignatureR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.SignatureR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Izmena() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAWB.IzmenaColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izmena' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.IzmenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReqFlightR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ReqFlightR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqFlightR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ReqFlightR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWBNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.AWBNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWBNum1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.AWBNum1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWBNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.AWBNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWBNum2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.AWBNum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWBNum3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.AWBNum3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWBNum3' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.AWBNum3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.IssuedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedBy' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.IssuedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.GrossR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.GrossR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RCPR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.RCPR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCPR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.RCPR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DodatniTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.DodatniTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DodatniTekst' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.DodatniTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrojOriginalDokumentaNull() As Boolean
            Return Me.IsNull(Me.tableAWB.BrojOriginalDokumentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrojOriginalDokumentaNull()
            Me(Me.tableAWB.BrojOriginalDokumentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tableAWB.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDatumNull()
            Me(Me.tableAWB.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDatum2Null() As Boolean
            Return Me.IsNull(Me.tableAWB.Datum2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDatum2Null()
            Me(Me.tableAWB.Datum2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPozicijaNull() As Boolean
            Return Me.IsNull(Me.tableAWB.PozicijaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPozicijaNull()
            Me(Me.tableAWB.PozicijaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOpisNull() As Boolean
            Return Me.IsNull(Me.tableAWB.OpisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOpisNull()
            Me(Me.tableAWB.OpisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPostupakNull() As Boolean
            Return Me.IsNull(Me.tableAWB.PostupakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPostupakNull()
            Me(Me.tableAWB.PostupakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tableAWB.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNapomenaNull()
            Me(Me.tableAWB.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipperR1Null() As Boolean
            Return Me.IsNull(Me.tableAWB.ShipperR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipperR1Null()
            Me(Me.tableAWB.ShipperR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipperR2Null() As Boolean
            Return Me.IsNull(Me.tableAWB.ShipperR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipperR2Null()
            Me(Me.tableAWB.ShipperR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipperR3Null() As Boolean
            Return Me.IsNull(Me.tableAWB.ShipperR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipperR3Null()
            Me(Me.tableAWB.ShipperR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipperR4Null() As Boolean
            Return Me.IsNull(Me.tableAWB.ShipperR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipperR4Null()
            Me(Me.tableAWB.ShipperR4Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
