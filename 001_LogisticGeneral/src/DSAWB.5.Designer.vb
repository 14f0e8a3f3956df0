Partial Public Class DSAWB
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AWBDataTable
        Inherits Global.System.Data.TypedTableBase(Of AWBRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojDokumenta = New Global.System.Data.DataColumn("BrojDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDokumenta)
            Me.columnBrojOriginalDokumenta = New Global.System.Data.DataColumn("BrojOriginalDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojOriginalDokumenta)
            Me.columnOrgJedID = New Global.System.Data.DataColumn("OrgJedID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgJedID)
            Me.columnKorisnikID = New Global.System.Data.DataColumn("KorisnikID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorisnikID)
            Me.columnTipDokumenta = New Global.System.Data.DataColumn("TipDokumenta", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipDokumenta)
            Me.columnEPDStatus = New Global.System.Data.DataColumn("EPDStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPDStatus)
            Me.columnERPStatus = New Global.System.Data.DataColumn("ERPStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERPStatus)
            Me.columnVrstaDokumentaID = New Global.System.Data.DataColumn("VrstaDokumentaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaDokumentaID)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnDatum2 = New Global.System.Data.DataColumn("Datum2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum2)
            Me.columnPozicija = New Global.System.Data.DataColumn("Pozicija", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozicija)
            Me.columnOpis = New Global.System.Data.DataColumn("Opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpis)
            Me.columnPostupak = New Global.System.Data.DataColumn("Postupak", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostupak)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnShipperR1 = New Global.System.Data.DataColumn("ShipperR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipperR1)
            Me.columnShipperR2 = New Global.System.Data.DataColumn("ShipperR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipperR2)
            Me.columnShipperR3 = New Global.System.Data.DataColumn("ShipperR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipperR3)
            Me.columnShipperR4 = New Global.System.Data.DataColumn("ShipperR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipperR4)
            Me.columnShipperR5 = New Global.System.Data.DataColumn("ShipperR5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipperR5)
            Me.columnShipperR6 = New Global.System.Data.DataColumn("ShipperR6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipperR6)
            Me.columnConsigneeR1 = New Global.System.Data.DataColumn("ConsigneeR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeR1)
            Me.columnConsigneeR2 = New Global.System.Data.DataColumn("ConsigneeR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeR2)
            Me.columnConsigneeR3 = New Global.System.Data.DataColumn("ConsigneeR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeR3)
            Me.columnConsigneeR4 = New Global.System.Data.DataColumn("ConsigneeR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeR4)
            Me.columnConsigneeR5 = New Global.System.Data.DataColumn("ConsigneeR5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeR5)
            Me.columnConsigneeR6 = New Global.System.Data.DataColumn("ConsigneeR6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeR6)
            Me.columnIssuingAgentR1 = New Global.System.Data.DataColumn("IssuingAgentR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuingAgentR1)
            Me.columnIssuingAgentR2 = New Global.System.Data.DataColumn("IssuingAgentR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuingAgentR2)
            Me.columnIATAR1 = New Global.System.Data.DataColumn("IATAR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIATAR1)
            Me.columnAccountNoR1 = New Global.System.Data.DataColumn("AccountNoR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoR1)
            Me.columnAccountInfoR1 = New Global.System.Data.DataColumn("AccountInfoR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountInfoR1)
            Me.columnAirportR1 = New Global.System.Data.DataColumn("AirportR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportR1)
            Me.columnToR1 = New Global.System.Data.DataColumn("ToR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToR1)
            Me.columnFirstCarrierR1 = New Global.System.Data.DataColumn("FirstCarrierR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstCarrierR1)
            Me.columnToR2 = New Global.System.Data.DataColumn("ToR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToR2)
            Me.columnByR2 = New Global.System.Data.DataColumn("ByR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnByR2)
            Me.columnToR3 = New Global.System.Data.DataColumn("ToR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToR3)
            Me.columnByR3 = New Global.System.Data.DataColumn("ByR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnByR3)
            Me.columnCurrencyR1 = New Global.System.Data.DataColumn("CurrencyR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyR1)
            Me.columnCHGSR1 = New Global.System.Data.DataColumn("CHGSR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHGSR1)
            Me.columnPPDR1 = New Global.System.Data.DataColumn("PPDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPDR1)
            Me.columnCOLLR1 = New Global.System.Data.DataColumn("COLLR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLR1)
            Me.columnPPDR2 = New Global.System.Data.DataColumn("PPDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPDR2)
            Me.columnCOLLR2 = New Global.System.Data.DataColumn("COLLR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLR2)
            Me.columnValCarriageR1 = New Global.System.Data.DataColumn("ValCarriageR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValCarriageR1)
            Me.columnValCustomsR1 = New Global.System.Data.DataColumn("ValCustomsR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValCustomsR1)
            Me.columnAirportDestR1 = New Global.System.Data.DataColumn("AirportDestR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirportDestR1)
            Me.columnReqFlightR1 = New Global.System.Data.DataColumn("ReqFlightR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqFlightR1)
            Me.columnAmountInsurR1 = New Global.System.Data.DataColumn("AmountInsurR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountInsurR1)
            Me.columnHandInfoR1 = New Global.System.Data.DataColumn("HandInfoR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandInfoR1)
            Me.columnRCPR1 = New Global.System.Data.DataColumn("RCPR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCPR1)
            Me.columnGrossR1 = New Global.System.Data.DataColumn("GrossR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossR1)
            Me.columnKgLbR1 = New Global.System.Data.DataColumn("KgLbR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKgLbR1)
            Me.columnRateClassR1 = New Global.System.Data.DataColumn("RateClassR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateClassR1)
            Me.columnCommodityR1 = New Global.System.Data.DataColumn("CommodityR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommodityR1)
            Me.columnChWeightR1 = New Global.System.Data.DataColumn("ChWeightR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChWeightR1)
            Me.columnRateR1 = New Global.System.Data.DataColumn("RateR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateR1)
            Me.columnTotalR1 = New Global.System.Data.DataColumn("TotalR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalR1)
            Me.columnTotalR2 = New Global.System.Data.DataColumn("TotalR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalR2)
            Me.columnNatQuanGoodsR1 = New Global.System.Data.DataColumn("NatQuanGoodsR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatQuanGoodsR1)
            Me.columnPrepaidR1 = New Global.System.Data.DataColumn("PrepaidR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaidR1)
            Me.columnCollectR1 = New Global.System.Data.DataColumn("CollectR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollectR1)
            Me.columnOthChrAgentR1 = New Global.System.Data.DataColumn("OthChrAgentR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthChrAgentR1)
            Me.columnOthChrAgentR2 = New Global.System.Data.DataColumn("OthChrAgentR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthChrAgentR2)
            Me.columnOuthChrCarrierR1 = New Global.System.Data.DataColumn("OuthChrCarrierR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOuthChrCarrierR1)
            Me.columnOuthChrCarrierR2 = New Global.System.Data.DataColumn("OuthChrCarrierR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOuthChrCarrierR2)
            Me.columnTotalPrepaidR1 = New Global.System.Data.DataColumn("TotalPrepaidR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPrepaidR1)
            Me.columnTotalCollectR1 = New Global.System.Data.DataColumn("TotalCollectR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCollectR1)
            Me.columnOtherChrR1 = New Global.System.Data.DataColumn("OtherChrR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherChrR1)
            Me.columnSngShipperR1 = New Global.System.Data.DataColumn("SngShipperR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSngShipperR1)
            Me.columnExecDateR1 = New Global.System.Data.DataColumn("ExecDateR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecDateR1)
            Me.columnExecPlcR1 = New Global.System.Data.DataColumn("ExecPlcR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecPlcR1)
            Me.columnSignatureR1 = New Global.System.Data.DataColumn("SignatureR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignatureR1)
            Me.columnIzmena = New Global.System.Data.DataColumn("Izmena", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzmena)
            Me.columnReqFlightR2 = New Global.System.Data.DataColumn("ReqFlightR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqFlightR2)
            Me.columnAWBNum1 = New Global.System.Data.DataColumn("AWBNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWBNum1)
            Me.columnAWBNum2 = New Global.System.Data.DataColumn("AWBNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWBNum2)
            Me.columnAWBNum3 = New Global.System.Data.DataColumn("AWBNum3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAWBNum3)
            Me.columnIssuedBy = New Global.System.Data.DataColumn("IssuedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedBy)
            Me.columnGrossR2 = New Global.System.Data.DataColumn("GrossR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossR2)
            Me.columnRCPR2 = New Global.System.Data.DataColumn("RCPR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCPR2)
            Me.columnDodatniTekst = New Global.System.Data.DataColumn("DodatniTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDodatniTekst)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSAWBAWBKey1", New Global.System.Data.DataColumn() {Me.columnBrojDokumenta}, true))
            Me.columnBrojDokumenta.AllowDBNull = false
            Me.columnBrojDokumenta.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAWBRow() As AWBRow
            Return CType(Me.NewRow,AWBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AWBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AWBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AWBRowChanged(Me, New AWBRowChangeEvent(CType(e.Row,AWBRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AWBRowChanging(Me, New AWBRowChangeEvent(CType(e.Row,AWBRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AWBRowDeleted(Me, New AWBRowChangeEvent(CType(e.Row,AWBRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AWBRowDeleting(Me, New AWBRowChangeEvent(CType(e.Row,AWBRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAWBRow(ByVal row As AWBRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AWBRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAWB = CType(Me.Table,AWBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDokumenta() As String
            Get
                Return CType(Me(Me.tableAWB.BrojDokumentaColumn),String)
            End Get
            Set
                Me(Me.tableAWB.BrojDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojOriginalDokumenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.BrojOriginalDokumentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojOriginalDokumenta' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.BrojOriginalDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrgJedID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.OrgJedIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrgJedID' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.OrgJedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KorisnikID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.KorisnikIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorisnikID' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.KorisnikIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipDokumenta() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAWB.TipDokumentaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipDokumenta' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.TipDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPDStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAWB.EPDStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EPDStatus' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.EPDStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ERPStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ERPStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ERPStatus' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ERPStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrstaDokumentaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAWB.VrstaDokumentaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VrstaDokumentaID' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.VrstaDokumentaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAWB.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAWB.Datum2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.Datum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pozicija() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.PozicijaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozicija' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.PozicijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Postupak() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAWB.PostupakColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postupak' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.PostupakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShipperR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ShipperR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipperR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ShipperR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShipperR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ShipperR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipperR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ShipperR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShipperR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ShipperR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipperR3' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ShipperR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShipperR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ShipperR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipperR4' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ShipperR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShipperR5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ShipperR5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipperR5' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ShipperR5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShipperR6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ShipperR6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipperR6' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ShipperR6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsigneeR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ConsigneeR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ConsigneeR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsigneeR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ConsigneeR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ConsigneeR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsigneeR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ConsigneeR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeR3' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ConsigneeR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsigneeR4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ConsigneeR4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeR4' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ConsigneeR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsigneeR5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ConsigneeR5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeR5' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ConsigneeR5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsigneeR6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ConsigneeR6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsigneeR6' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ConsigneeR6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuingAgentR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.IssuingAgentR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuingAgentR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.IssuingAgentR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuingAgentR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.IssuingAgentR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuingAgentR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.IssuingAgentR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IATAR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.IATAR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IATAR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.IATAR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.AccountNoR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.AccountNoR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountInfoR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.AccountInfoR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountInfoR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.AccountInfoR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AirportR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.AirportR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.AirportR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ToR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ToR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ToR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstCarrierR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.FirstCarrierR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstCarrierR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.FirstCarrierR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ToR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ToR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ToR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ByR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ByR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ByR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ByR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ToR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ToR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToR3' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ToR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ByR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ByR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ByR3' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ByR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.CurrencyR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.CurrencyR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CHGSR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.CHGSR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHGSR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.CHGSR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PPDR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.PPDR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PPDR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.PPDR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COLLR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.COLLR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.COLLR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PPDR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.PPDR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PPDR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.PPDR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COLLR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.COLLR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLR2' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.COLLR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValCarriageR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ValCarriageR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValCarriageR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ValCarriageR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValCustomsR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ValCustomsR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValCustomsR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ValCustomsR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AirportDestR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.AirportDestR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirportDestR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.AirportDestR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReqFlightR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.ReqFlightR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqFlightR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.ReqFlightR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountInsurR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.AmountInsurR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountInsurR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.AmountInsurR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HandInfoR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.HandInfoR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HandInfoR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.HandInfoR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RCPR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.RCPR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCPR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.RCPR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAWB.GrossR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossR1' in table 'AWB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAWB.GrossR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrgJedIDNull() As Boolean
            Return Me.IsNull(Me.tableAWB.OrgJedIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrgJedIDNull()
            Me(Me.tableAWB.OrgJedIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKorisnikIDNull() As Boolean
            Return Me.IsNull(Me.tableAWB.KorisnikIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKorisnikIDNull()
            Me(Me.tableAWB.KorisnikIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTipDokumentaNull() As Boolean
            Return Me.IsNull(Me.tableAWB.TipDokumentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTipDokumentaNull()
            Me(Me.tableAWB.TipDokumentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEPDStatusNull() As Boolean
            Return Me.IsNull(Me.tableAWB.EPDStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEPDStatusNull()
            Me(Me.tableAWB.EPDStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsERPStatusNull() As Boolean
            Return Me.IsNull(Me.tableAWB.ERPStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetERPStatusNull()
            Me(Me.tableAWB.ERPStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVrstaDokumentaIDNull() As Boolean
            Return Me.IsNull(Me.tableAWB.VrstaDokumentaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVrstaDokumentaIDNull()
            Me(Me.tableAWB.VrstaDokumentaIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
