' Defines the typed AWB table of the DSAWB dataset, with named access to each column and typed
' ways to create and find rows. InitVars binds one field per column by looking up its name, and
' the Column properties return those fields. InitVars must therefore run once the columns exist,
' and again on every copy, which Clone does. AddAWBRow turns its 82 arguments into one positional
' value array, so its parameter order is tied to the table's column order. FindByBrojDokumenta
' looks rows up through the primary key, and CreateInstance supplies the empty typed table that
' base copying fills.
Option Strict Off
Option Explicit On

Partial Public Class DSAWB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AWBDataTable
        Inherits Global.System.Data.TypedTableBase(Of AWBRow)
        
        ''' <summary>
        ''' Every member of this class carries the same two attributes. DebuggerNonUserCode makes
        ''' the debugger step over these accessors by default, so under Just My Code a breakpoint
        ''' inside them is not hit. GeneratedCode tags each member for tools and code analysis as
        ''' produced by the typed dataset generator.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COLLR2Column() As Global.System.Data.DataColumn
            Get
                ' All typed column properties return fields that are set in InitVars. Before
                ' InitVars has run on this instance, they return Nothing.
                Return Me.columnCOLLR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValCarriageR1Column() As Global.System.Data.DataColumn
            Get
                ' The field is returned as it stands, with no fresh lookup. If this column is
                ' later removed from Columns, the property still returns the removed DataColumn
                ' until InitVars runs again, and after that it returns Nothing.
                Return Me.columnValCarriageR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValCustomsR1Column() As Global.System.Data.DataColumn
            Get
                ' ValCustomsR1 is at ItemArray position 45 in AddAWBRow, right after ValCarriageR1
                ' at 44. Both are String parameters, so swapping the two arguments in a call still
                ' compiles and runs, and the values quietly trade places.
                Return Me.columnValCustomsR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AirportDestR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirportDestR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReqFlightR1Column() As Global.System.Data.DataColumn
            Get
                ' ReqFlightR1 is at position 47, but ReqFlightR2 comes much later at 74. The R1
                ' and R2 pairs are not adjacent in the value order, so position alone, not the
                ' name, decides where each value lands.
                Return Me.columnReqFlightR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountInsurR1Column() As Global.System.Data.DataColumn
            Get
                ' AddAWBRow takes AmountInsurR1 as a String, as it does RateR1, TotalR1 and
                ' GrossR1. No numeric check happens before the value reaches the column; any
                ' conversion happens only when ItemArray is assigned.
                Return Me.columnAmountInsurR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HandInfoR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandInfoR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RCPR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCPR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossR1Column() As Global.System.Data.DataColumn
            Get
                ' GrossR1 is at position 51 and GrossR2 at 79, so a caller who lines arguments up
                ' by pair rather than by the full parameter list will misplace them.
                Return Me.columnGrossR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KgLbR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKgLbR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RateClassR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateClassR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommodityR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommodityR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ChWeightR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChWeightR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RateR1Column() As Global.System.Data.DataColumn
            Get
                ' RateR1 is at position 56 and arrives in AddAWBRow as a String, like its
                ' neighbours ChWeightR1 at 55 and TotalR1 at 57.
                Return Me.columnRateR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalR1Column() As Global.System.Data.DataColumn
            Get
                ' TotalR1 and TotalR2 are adjacent at positions 57 and 58. Unlike most R1 and R2
                ' pairs, they sit side by side in the value array.
                Return Me.columnTotalR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NatQuanGoodsR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNatQuanGoodsR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrepaidR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrepaidR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CollectR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollectR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthChrAgentR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthChrAgentR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthChrAgentR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthChrAgentR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OuthChrCarrierR1Column() As Global.System.Data.DataColumn
            Get
                ' OuthChrCarrierR1 and OuthChrCarrierR2 are at positions 64 and 65, right after
                ' OthChrAgentR1 and OthChrAgentR2 at 62 and 63. That makes four consecutive String
                ' parameters whose order must be kept exact.
                Return Me.columnOuthChrCarrierR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OuthChrCarrierR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOuthChrCarrierR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalPrepaidR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalPrepaidR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalCollectR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCollectR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherChrR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherChrR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SngShipperR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSngShipperR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExecDateR1Column() As Global.System.Data.DataColumn
            Get
                ' AddAWBRow takes ExecDateR1 as a String at position 70. Datum and Datum2, by
                ' contrast, arrive as Date values at positions 8 and 9, so this field carries
                ' whatever text the caller supplies.
                Return Me.columnExecDateR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExecPlcR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecPlcR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SignatureR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignatureR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IzmenaColumn() As Global.System.Data.DataColumn
            Get
                ' Izmena is the one column filled from a Byte() array rather than a string, as
                ' AddAWBRow shows.
                Return Me.columnIzmena
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReqFlightR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqFlightR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWBNum1Column() As Global.System.Data.DataColumn
            Get
                ' AWBNum1, AWBNum2 and AWBNum3 are three separate columns, each filled from its
                ' own parameter in AddAWBRow. FindByBrojDokumenta searches none of them; it uses
                ' only BrojDokumenta.
                Return Me.columnAWBNum1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWBNum2Column() As Global.System.Data.DataColumn
            Get
                ' AWBNum2 is at position 76, between AWBNum1 at 75 and AWBNum3 at 77.
                Return Me.columnAWBNum2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AWBNum3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAWBNum3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IssuedByColumn() As Global.System.Data.DataColumn
            Get
                ' IssuedBy is at position 78. It is a String parameter like the AWBNum values just
                ' before it.
                Return Me.columnIssuedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RCPR2Column() As Global.System.Data.DataColumn
            Get
                ' RCPR2 is at position 80, far from RCPR1 at 50.
                Return Me.columnRCPR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DodatniTekstColumn() As Global.System.Data.DataColumn
            Get
                ' DodatniTekst is the final value, at position 81, so the array that AddAWBRow
                ' builds has 82 entries. The table needs at least that many columns, or the
                ' ItemArray assignment throws.
                Return Me.columnDodatniTekst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count includes every row in Rows, including rows marked Deleted but not yet
                ' accepted. It is therefore not the number of live rows. Browsable(false) hides it
                ' from designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Because Item is the Default property, awbTable(0) returns the first row already typed as
        ''' AWBRow, with no cast at the call site.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AWBRow
            Get
                ' The index is zero-based over Rows. An index outside 0 to Count - 1 throws
                ' IndexOutOfRangeException, and no Nothing is returned.
                Return CType(Me.Rows(index),AWBRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Use this overload when the fields are set through the typed row's own properties before
        ''' it is added. It returns nothing, because the caller already holds the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAWBRow(ByVal row As AWBRow)
            ' The row must be detached and created by this table's NewRow. A row that already
            ' belongs to this table or to another table throws ArgumentException. A duplicate
            ' BrojDokumenta throws ConstraintException, just as in the overload that takes field
            ' values.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Value-type parameters cannot carry a missing value. Passing Nothing for TipDokumenta,
        ''' EPDStatus, ERPStatus, VrstaDokumentaID or Postupak gives 0, and for Datum or Datum2 it
        ''' gives #1/1/0001#. Those values are stored as they are, not as DBNull. A Nothing String
        ''' or Byte() becomes a null array entry, and ItemArray treats a null entry as no value
        ''' specified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAWBRow( _
                    ByVal BrojDokumenta As String,  _
                    ByVal BrojOriginalDokumenta As String,  _
                    ByVal OrgJedID As String,  _
                    ByVal KorisnikID As String,  _
                    ByVal TipDokumenta As Byte,  _
                    ByVal EPDStatus As Integer,  _
                    ByVal ERPStatus As Integer,  _
                    ByVal VrstaDokumentaID As Integer,  _
                    ByVal Datum As Date,  _
                    ByVal Datum2 As Date,  _
                    ByVal Pozicija As String,  _
                    ByVal Opis As String,  _
                    ByVal Postupak As Integer,  _
                    ByVal Napomena As String,  _
                    ByVal ShipperR1 As String,  _
                    ByVal ShipperR2 As String,  _
                    ByVal ShipperR3 As String,  _
                    ByVal ShipperR4 As String,  _
                    ByVal ShipperR5 As String,  _
                    ByVal ShipperR6 As String,  _
                    ByVal ConsigneeR1 As String,  _
                    ByVal ConsigneeR2 As String,  _
                    ByVal ConsigneeR3 As String,  _
                    ByVal ConsigneeR4 As String,  _
                    ByVal ConsigneeR5 As String,  _
                    ByVal ConsigneeR6 As String,  _
                    ByVal IssuingAgentR1 As String,  _
                    ByVal IssuingAgentR2 As String,  _
                    ByVal IATAR1 As String,  _
                    ByVal AccountNoR1 As String,  _
                    ByVal AccountInfoR1 As String,  _
                    ByVal AirportR1 As String,  _
                    ByVal ToR1 As String,  _
                    ByVal FirstCarrierR1 As String,  _
                    ByVal ToR2 As String,  _
                    ByVal ByR2 As String,  _
                    ByVal ToR3 As String,  _
                    ByVal ByR3 As String,  _
                    ByVal CurrencyR1 As String,  _
                    ByVal CHGSR1 As String,  _
                    ByVal PPDR1 As String,  _
                    ByVal COLLR1 As String,  _
                    ByVal PPDR2 As String,  _
                    ByVal COLLR2 As String,  _
                    ByVal ValCarriageR1 As String,  _
                    ByVal ValCustomsR1 As String,  _
                    ByVal AirportDestR1 As String,  _
                    ByVal ReqFlightR1 As String,  _
                    ByVal AmountInsurR1 As String,  _
                    ByVal HandInfoR1 As String,  _
                    ByVal RCPR1 As String,  _
                    ByVal GrossR1 As String,  _
                    ByVal KgLbR1 As String,  _
                    ByVal RateClassR1 As String,  _
                    ByVal CommodityR1 As String,  _
                    ByVal ChWeightR1 As String,  _
                    ByVal RateR1 As String,  _
                    ByVal TotalR1 As String,  _
                    ByVal TotalR2 As String,  _
                    ByVal NatQuanGoodsR1 As String,  _
                    ByVal PrepaidR1 As String,  _
                    ByVal CollectR1 As String,  _
                    ByVal OthChrAgentR1 As String,  _
                    ByVal OthChrAgentR2 As String,  _
                    ByVal OuthChrCarrierR1 As String,  _
                    ByVal OuthChrCarrierR2 As String,  _
                    ByVal TotalPrepaidR1 As String,  _
                    ByVal TotalCollectR1 As String,  _
                    ByVal OtherChrR1 As String,  _
                    ByVal SngShipperR1 As String,  _
                    ByVal ExecDateR1 As String,  _
                    ByVal ExecPlcR1 As String,  _
                    ByVal SignatureR1 As String,  _
                    ByVal Izmena() As Byte,  _
                    ByVal ReqFlightR2 As String,  _
                    ByVal AWBNum1 As String,  _
                    ByVal AWBNum2 As String,  _
                    ByVal AWBNum3 As String,  _
                    ByVal IssuedBy As String,  _
                    ByVal GrossR2 As String,  _
                    ByVal RCPR2 As String,  _
                    ByVal DodatniTekst As String) As AWBRow
            ' NewRow builds a detached row with this table's schema and column defaults; it is not
            ' yet part of Rows. The cast requires that this table produce AWBRow instances,
            ' otherwise it throws InvalidCastException.
            Dim rowAWBRow As AWBRow = CType(Me.NewRow,AWBRow)
            ' ItemArray assigns values by position, so this array must list exactly as many values
            ' as the table has columns, in the table's column order. BrojDokumenta goes to column
            ' 0, BrojOriginalDokumenta to column 1, and so on, with DodatniTekst last at position
            ' 81. If a column is added, removed or moved, the parameter list, this array and
            ' InitVars must all change together. Otherwise values land silently in the wrong
            ' columns, or fail conversion where the types differ. An array longer than the column
            ' count throws ArgumentException. Izmena is the only array value; it is stored as the
            ' Byte() reference passed in.
            Dim columnValuesArray() As Object = New Object() {BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, EPDStatus, ERPStatus, VrstaDokumentaID, Datum, Datum2, Pozicija, Opis, Postupak, Napomena, ShipperR1, ShipperR2, ShipperR3, ShipperR4, ShipperR5, ShipperR6, ConsigneeR1, ConsigneeR2, ConsigneeR3, ConsigneeR4, ConsigneeR5, ConsigneeR6, IssuingAgentR1, IssuingAgentR2, IATAR1, AccountNoR1, AccountInfoR1, AirportR1, ToR1, FirstCarrierR1, ToR2, ByR2, ToR3, ByR3, CurrencyR1, CHGSR1, PPDR1, COLLR1, PPDR2, COLLR2, ValCarriageR1, ValCustomsR1, AirportDestR1, ReqFlightR1, AmountInsurR1, HandInfoR1, RCPR1, GrossR1, KgLbR1, RateClassR1, CommodityR1, ChWeightR1, RateR1, TotalR1, TotalR2, NatQuanGoodsR1, PrepaidR1, CollectR1, OthChrAgentR1, OthChrAgentR2, OuthChrCarrierR1, OuthChrCarrierR2, TotalPrepaidR1, TotalCollectR1, OtherChrR1, SngShipperR1, ExecDateR1, ExecPlcR1, SignatureR1, Izmena, ReqFlightR2, AWBNum1, AWBNum2, AWBNum3, IssuedBy, GrossR2, RCPR2, DodatniTekst}
            ' Each value is converted to its column's data type when assigned. A value that cannot
            ' be converted throws, for example text in a numeric column. In that case the row is
            ' never added, and the table is unchanged.
            rowAWBRow.ItemArray = columnValuesArray
            ' Adding the row attaches it and runs the table's constraint checks. A BrojDokumenta
            ' that already exists in the table throws ConstraintException, and the row is not
            ' added. On success the row becomes Added and the row change events fire with the Add
            ' action. Building the row first and adding it once means listeners see a single
            ' complete row rather than one change per field.
            Me.Rows.Add(rowAWBRow)
            ' The returned row is the same object now held in Rows, so later edits through it
            ' change the table directly. As an Added row it stays Added until AcceptChanges is
            ' called.
            Return rowAWBRow
        End Function
        
        ''' <summary>
        ''' The key string is compared under the table's CaseSensitive setting. With CaseSensitive
        ''' False, searching for "ab1" finds a row stored as "AB1". With it True, that search
        ''' returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDokumenta(ByVal BrojDokumenta As String) As AWBRow
            ' Rows.Find searches the table's primary key. This works only while the key is exactly
            ' the single BrojDokumenta column. With no primary key it throws
            ' MissingPrimaryKeyException, and with a key of a different number of columns it
            ' throws ArgumentException. When no row matches, it returns Nothing, so callers must
            ' check the result before use.
            Return CType(Me.Rows.Find(New Object() {BrojDokumenta}),AWBRow)
        End Function
        
        ''' <summary>
        ''' Overriding Clone means any code that clones this table, even through a plain DataTable
        ''' reference, gets back an AWBDataTable whose column fields are bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance, so the object is already an
            ' AWBDataTable. The CType only changes the static type so that InitVars can be called.
            Dim cln As AWBDataTable = CType(MyBase.Clone,AWBDataTable)
            ' The base Clone copies only the schema into the table returned by CreateInstance.
            ' This call then points the typed column fields at the clone's own columns. Without
            ' it, the clone's column properties would not refer to the columns the clone actually
            ' holds.
            cln.InitVars
            ' The return type stays DataTable to match the override. Callers cast the result to
            ' AWBDataTable to reach the typed members.
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy call this to get an empty table of the right type. Returning
            ' anything other than an AWBDataTable would make the cast in Clone throw.
            Return New AWBDataTable()
        End Function
        
        ''' <summary>
        ''' Calling InitVars more than once does no harm. Each run simply reassigns every field from
        ''' the current Columns, so it can follow any change to the column set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name. The DataColumnCollection string indexer
            ' returns Nothing for an unknown name, so a renamed column leaves its field as Nothing
            ' without any error here. The failure then appears later, wherever that typed column
            ' property is used.
            Me.columnBrojDokumenta = MyBase.Columns("BrojDokumenta")
            ' When there is no exact match, the name lookup falls back to a case-insensitive one.
            ' A column named "brojoriginaldokumenta" would still bind here, but two columns that
            ' differ only by case make the lookup throw.
            Me.columnBrojOriginalDokumenta = MyBase.Columns("BrojOriginalDokumenta")
            ' These assignments follow the same order as the AddAWBRow value array, which makes
            ' the two easy to compare when a column changes. Binding by name does not itself
            ' depend on that order.
            Me.columnOrgJedID = MyBase.Columns("OrgJedID")
            Me.columnKorisnikID = MyBase.Columns("KorisnikID")
            Me.columnTipDokumenta = MyBase.Columns("TipDokumenta")
            Me.columnEPDStatus = MyBase.Columns("EPDStatus")
            Me.columnERPStatus = MyBase.Columns("ERPStatus")
            Me.columnVrstaDokumentaID = MyBase.Columns("VrstaDokumentaID")
            ' Datum and Datum2 are the two fields filled from Date parameters. Their columns get
            ' #1/1/0001# rather than DBNull when a caller passes Nothing.
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnDatum2 = MyBase.Columns("Datum2")
            Me.columnPozicija = MyBase.Columns("Pozicija")
            Me.columnOpis = MyBase.Columns("Opis")
            Me.columnPostupak = MyBase.Columns("Postupak")
            Me.columnNapomena = MyBase.Columns("Napomena")
            Me.columnShipperR1 = MyBase.Columns("ShipperR1")
            Me.columnShipperR2 = MyBase.Columns("ShipperR2")
            Me.columnShipperR3 = MyBase.Columns("ShipperR3")
            Me.columnShipperR4 = MyBase.Columns("ShipperR4")
            Me.columnShipperR5 = MyBase.Columns("ShipperR5")
            Me.columnShipperR6 = MyBase.Columns("ShipperR6")
            Me.columnConsigneeR1 = MyBase.Columns("ConsigneeR1")
            Me.columnConsigneeR2 = MyBase.Columns("ConsigneeR2")
            Me.columnConsigneeR3 = MyBase.Columns("ConsigneeR3")
            Me.columnConsigneeR4 = MyBase.Columns("ConsigneeR4")
            Me.columnConsigneeR5 = MyBase.Columns("ConsigneeR5")
            Me.columnConsigneeR6 = MyBase.Columns("ConsigneeR6")
            Me.columnIssuingAgentR1 = MyBase.Columns("IssuingAgentR1")
            Me.columnIssuingAgentR2 = MyBase.Columns("IssuingAgentR2")
            Me.columnIATAR1 = MyBase.Columns("IATAR1")
            Me.columnAccountNoR1 = MyBase.Columns("AccountNoR1")
            Me.columnAccountInfoR1 = MyBase.Columns("AccountInfoR1")
            Me.columnAirportR1 = MyBase.Columns("AirportR1")
            Me.columnToR1 = MyBase.Columns("ToR1")
            Me.columnFirstCarrierR1 = MyBase.Columns("FirstCarrierR1")
            Me.columnToR2 = MyBase.Columns("ToR2")
            Me.columnByR2 = MyBase.Columns("ByR2")
            Me.columnToR3 = MyBase.Columns("ToR3")
            Me.columnByR3 = MyBase.Columns("ByR3")
            ' From CurrencyR1 through COLLR2, the columns match array positions 38 to 43, which
            ' AddAWBRow fills only from String parameters.
            Me.columnCurrencyR1 = MyBase.Columns("CurrencyR1")
            Me.columnCHGSR1 = MyBase.Columns("CHGSR1")
            Me.columnPPDR1 = MyBase.Columns("PPDR1")
            Me.columnCOLLR1 = MyBase.Columns("COLLR1")
            Me.columnPPDR2 = MyBase.Columns("PPDR2")
            Me.columnCOLLR2 = MyBase.Columns("COLLR2")
            Me.columnValCarriageR1 = MyBase.Columns("ValCarriageR1")
            Me.columnValCustomsR1 = MyBase.Columns("ValCustomsR1")
            Me.columnAirportDestR1 = MyBase.Columns("AirportDestR1")
            Me.columnReqFlightR1 = MyBase.Columns("ReqFlightR1")
            Me.columnAmountInsurR1 = MyBase.Columns("AmountInsurR1")
            Me.columnHandInfoR1 = MyBase.Columns("HandInfoR1")
            Me.columnRCPR1 = MyBase.Columns("RCPR1")
            Me.columnGrossR1 = MyBase.Columns("GrossR1")
            Me.columnKgLbR1 = MyBase.Columns("KgLbR1")
            Me.columnRateClassR1 = MyBase.Columns("RateClassR1")
            Me.columnCommodityR1 = MyBase.Columns("CommodityR1")
            Me.columnChWeightR1 = MyBase.Columns("ChWeightR1")
            Me.columnRateR1 = MyBase.Columns("RateR1")
            Me.columnTotalR1 = MyBase.Columns("TotalR1")
            Me.columnTotalR2 = MyBase.Columns("TotalR2")
            ' NatQuanGoodsR1 matches position 59, where the charge-related String run from
            ' PrepaidR1 at 60 to OtherChrR1 at 68 begins.
            Me.columnNatQuanGoodsR1 = MyBase.Columns("NatQuanGoodsR1")
            Me.columnPrepaidR1 = MyBase.Columns("PrepaidR1")
            Me.columnCollectR1 = MyBase.Columns("CollectR1")
            Me.columnOthChrAgentR1 = MyBase.Columns("OthChrAgentR1")
            Me.columnOthChrAgentR2 = MyBase.Columns("OthChrAgentR2")
            Me.columnOuthChrCarrierR1 = MyBase.Columns("OuthChrCarrierR1")
            Me.columnOuthChrCarrierR2 = MyBase.Columns("OuthChrCarrierR2")
            Me.columnTotalPrepaidR1 = MyBase.Columns("TotalPrepaidR1")
            Me.columnTotalCollectR1 = MyBase.Columns("TotalCollectR1")
            Me.columnOtherChrR1 = MyBase.Columns("OtherChrR1")
            Me.columnSngShipperR1 = MyBase.Columns("SngShipperR1")
            Me.columnExecDateR1 = MyBase.Columns("ExecDateR1")
            Me.columnExecPlcR1 = MyBase.Columns("ExecPlcR1")
            Me.columnSignatureR1 = MyBase.Columns("SignatureR1")
            ' Izmena is bound by name like the rest. Nothing here checks that its column's
            ' DataType accepts the Byte() value that AddAWBRow places at position 73.
            Me.columnIzmena = MyBase.Columns("Izmena")
            Me.columnReqFlightR2 = MyBase.Columns("ReqFlightR2")
            ' AWBNum1, AWBNum2 and AWBNum3 each get their own field. A missing name leaves only
            ' that one field as Nothing, while the other two still bind.
            Me.columnAWBNum1 = MyBase.Columns("AWBNum1")
            Me.columnAWBNum2 = MyBase.Columns("AWBNum2")
            Me.columnAWBNum3 = MyBase.Columns("AWBNum3")
            Me.columnIssuedBy = MyBase.Columns("IssuedBy")
            Me.columnGrossR2 = MyBase.Columns("GrossR2")
            Me.columnRCPR2 = MyBase.Columns("RCPR2")
            ' DodatniTekst is bound last, matching its last place, position 81, in the AddAWBRow
            ' value array.
            Me.columnDodatniTekst = MyBase.Columns("DodatniTekst")
        End Sub
        
    End Class
    
End Class
