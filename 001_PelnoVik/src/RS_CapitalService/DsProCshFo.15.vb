' Holds a typed table of rptCshPlacementSlipToTrustee rows inside the DsProCshFo data set. Each
' column has a read-only accessor that returns a cached DataColumn field, and rows are added,
' found and counted through typed wrappers over the base Rows collection. InitVars fills the
' cached fields by looking each column up by name, so every accessor returns Nothing until
' InitVars has run on that table instance. The value-list Add overload builds a detached row,
' fills all 54 values through ItemArray in a fixed order, and then attaches it. Clone and
' CreateInstance work together so that copies stay typed, and Clone rebinds the copy's cached
' columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class rptCshPlacementSlipToTrusteeDataTable
            Inherits Global.System.Data.TypedTableBase(Of rptCshPlacementSlipToTrusteeRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached column that InitVars binds by the name "SourceBankAccNo".
                    ' In the value-list Add overload this value sits at zero-based position 19 of
                    ' the array. A renamed column makes the lookup yield Nothing, and the accessor
                    ' then returns Nothing instead of throwing.
                    Return Me.columnSourceBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 20 in the Add array. The Add overload takes this value as a Double,
                    ' like Rate at position 6, while the money amounts around it are taken as
                    ' Decimal.
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 21 in the Add array. CustodianCode is a plain string, and no lookup
                    ' or validation against another table happens in this class.
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 22 in the Add array, taken as a Decimal. Code that indexes a row
                    ' with this property uses the cached column object instead of a by-name search
                    ' on each access.
                    Return Me.columnCustodianFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 23 in the Add array. Uploaded is passed as a String, not a Boolean,
                    ' so any flag meaning is up to the callers that write and read it.
                    Return Me.columnUploaded
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 24 in the Add array. ErrDesc is an ordinary string column, and the
                    ' Add overload stores whatever text it is given, including Nothing.
                    Return Me.columnErrDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qOrderBreachIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 25 in the Add array. It is distinct from qCshTrnID at position 0,
                    ' which is the only value FindByqCshTrnID searches on.
                    Return Me.columnqOrderBreachID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RolloverFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 26 in the Add array, passed as an Integer rather than a Boolean or
                    ' Short, so any value an Integer can hold reaches the row.
                    Return Me.columnRolloverFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TenorColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 27 in the Add array, also an Integer. The table does not recompute
                    ' it from the trade, value or maturity dates; it holds whatever the caller
                    ' supplies.
                    Return Me.columnTenor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FIDealerColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 28 in the Add array, a string column bound by the name "FIDealer".
                    Return Me.columnFIDealer
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InterestRMColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 29 in the Add array, taken as a Decimal like the other amount
                    ' columns (MaturityPrinciple, FaceValue, Cost, LiquidityProceed, Proceed,
                    ' CustodianFee, Adjustment).
                    Return Me.columnInterestRM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 30 in the Add array. Because the Add parameter is a Date value
                    ' type, that overload always stores a concrete date here. To leave it empty,
                    ' build the row yourself and use the overload that takes a row.
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 31 in the Add array, paired with DealerKeyInDate at position 30.
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 32 in the Add array. Like DealerKeyInDate, it cannot be left empty
                    ' through the value-list Add overload because the parameter is a Date.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 33 in the Add array, paired with KeyInDate at position 32.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 34 in the Add array. FundName is stored next to qFundCode at
                    ' position 5, and nothing here keeps the two consistent.
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PrintPageFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 35 in the Add array, passed as a Short. With Option Strict Off, an
                    ' Integer argument outside the Short range fails at the call with an overflow
                    ' rather than being truncated.
                    Return Me.columnPrintPageFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPAccNoColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 36 in the Add array. It starts the CP block (positions 36 to 42),
                    ' which ends with CPCityName.
                    Return Me.columnCPAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPNameColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 37 in the Add array, held apart from the qCPCode key at position
                    ' 18.
                    Return Me.columnCPName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPContactPersonColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCPContactPerson
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPAddressColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 39 in the Add array. The address is a single string column, with
                    ' post code, state and city held in the separate columns at positions 40 to
                    ' 42.
                    Return Me.columnCPAddress
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPPostCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCPPostCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPStateNameColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 41 in the Add array. Note that state comes before city in the CP
                    ' block, while the trustee block puts city (48) before state (49).
                    Return Me.columnCPStateName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPCityNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCPCityName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 43 in the Add array. It starts the trustee block (positions 43 to
                    ' 49), which mirrors the CP block's name, contact, address and location
                    ' fields.
                    Return Me.columnTrusteeCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeContactCPColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeContactCP
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeAddressColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeAddress
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteePostCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteePostCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeCityNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeCityName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeStateNameColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 49 in the Add array and the last of the trustee block. Swapping it
                    ' with TrusteeCityName in a call compiles without error because both are
                    ' strings.
                    Return Me.columnTrusteeStateName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceBankCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 50 in the Add array. It is a separate string from SourceBankAccNo
                    ' at position 19.
                    Return Me.columnSourceBankCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshTypeDescColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 51 in the Add array. It is a text column held apart from the
                    ' qCshType code at position 17.
                    Return Me.columnCshTypeDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PlaceFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 52 in the Add array, passed as a Short like qTranMethod (4) and
                    ' PrintPageFlag (35).
                    Return Me.columnPlaceFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AdjustmentColumn() As Global.System.Data.DataColumn
                Get
                    ' Position 53, the last entry in the Add array, taken as a Decimal. A new
                    ' column appended to the table would need a matching value after this one.
                    Return Me.columnAdjustment
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count is just the number of rows in the collection, so deleted rows that
                    ' have not been accepted yet are still counted. The Browsable(false) attribute
                    ' keeps it out of property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As rptCshPlacementSlipToTrusteeRow
                Get
                    ' Indexes the base collection and casts the result, so an index outside 0 to
                    ' Count-1 throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),rptCshPlacementSlipToTrusteeRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event rptCshPlacementSlipToTrusteeRowChanging As rptCshPlacementSlipToTrusteeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event rptCshPlacementSlipToTrusteeRowChanged As rptCshPlacementSlipToTrusteeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event rptCshPlacementSlipToTrusteeRowDeleting As rptCshPlacementSlipToTrusteeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event rptCshPlacementSlipToTrusteeRowDeleted As rptCshPlacementSlipToTrusteeRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddrptCshPlacementSlipToTrusteeRow(ByVal row As rptCshPlacementSlipToTrusteeRow)
                ' Attaches an existing row. DataRowCollection.Add throws if the row is Nothing,
                ' already belongs to a table, or breaks a constraint such as a duplicate primary
                ' key.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddrptCshPlacementSlipToTrusteeRow( _
                        ByVal qCshTrnID As String,  _
                        ByVal SettleGroup As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qTranMethod As Short,  _
                        ByVal qFundCode As String,  _
                        ByVal Rate As Double,  _
                        ByVal MaturityPrinciple As Decimal,  _
                        ByVal FaceValue As Decimal,  _
                        ByVal Cost As Decimal,  _
                        ByVal SettCurrency As String,  _
                        ByVal LiquidityProceed As Decimal,  _
                        ByVal Proceed As Decimal,  _
                        ByVal TradeDate As Date,  _
                        ByVal ValueDate As Date,  _
                        ByVal PayDate As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal qCshType As String,  _
                        ByVal qCPCode As String,  _
                        ByVal SourceBankAccNo As String,  _
                        ByVal ExchgRateSF As Double,  _
                        ByVal CustodianCode As String,  _
                        ByVal CustodianFee As Decimal,  _
                        ByVal Uploaded As String,  _
                        ByVal ErrDesc As String,  _
                        ByVal qOrderBreachID As String,  _
                        ByVal RolloverFlag As Integer,  _
                        ByVal Tenor As Integer,  _
                        ByVal FIDealer As String,  _
                        ByVal InterestRM As Decimal,  _
                        ByVal DealerKeyInDate As Date,  _
                        ByVal DealerKeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal FundName As String,  _
                        ByVal PrintPageFlag As Short,  _
                        ByVal CPAccNo As String,  _
                        ByVal CPName As String,  _
                        ByVal CPContactPerson As String,  _
                        ByVal CPAddress As String,  _
                        ByVal CPPostCode As String,  _
                        ByVal CPStateName As String,  _
                        ByVal CPCityName As String,  _
                        ByVal TrusteeCode As String,  _
                        ByVal TrusteeName As String,  _
                        ByVal TrusteeContactCP As String,  _
                        ByVal TrusteeAddress As String,  _
                        ByVal TrusteePostCode As String,  _
                        ByVal TrusteeCityName As String,  _
                        ByVal TrusteeStateName As String,  _
                        ByVal SourceBankCode As String,  _
                        ByVal CshTypeDesc As String,  _
                        ByVal PlaceFlag As Short,  _
                        ByVal Adjustment As Decimal) As rptCshPlacementSlipToTrusteeRow
                ' NewRow gives a detached row that already carries this table's schema and default
                ' values, so it can be filled before it joins Rows.
                Dim rowrptCshPlacementSlipToTrusteeRow As rptCshPlacementSlipToTrusteeRow = CType(Me.NewRow,rptCshPlacementSlipToTrusteeRow)
                ' The order of this array must match the table's column ordinals, because
                ' ItemArray assigns by position. For example, qCshTrnID at index 0 lands in column
                ' 0 and Adjustment at index 53 lands in column 53, so inserting a parameter
                ' anywhere shifts every later value.
                Dim columnValuesArray() As Object = New Object() {qCshTrnID, SettleGroup, qStockCode, qTrnCode, qTranMethod, qFundCode, Rate, MaturityPrinciple, FaceValue, Cost, SettCurrency, LiquidityProceed, Proceed, TradeDate, ValueDate, PayDate, MaturityDate, qCshType, qCPCode, SourceBankAccNo, ExchgRateSF, CustodianCode, CustodianFee, Uploaded, ErrDesc, qOrderBreachID, RolloverFlag, Tenor, FIDealer, InterestRM, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FundName, PrintPageFlag, CPAccNo, CPName, CPContactPerson, CPAddress, CPPostCode, CPStateName, CPCityName, TrusteeCode, TrusteeName, TrusteeContactCP, TrusteeAddress, TrusteePostCode, TrusteeCityName, TrusteeStateName, SourceBankCode, CshTypeDesc, PlaceFlag, Adjustment}
                ' Assigning ItemArray sets every column in one step. A value that cannot be
                ' converted to its column's type throws here, before the row has been added to the
                ' table.
                rowrptCshPlacementSlipToTrusteeRow.ItemArray = columnValuesArray
                ' Adding after the values are filled means constraints and key uniqueness are
                ' checked against the complete row. A duplicate qCshTrnID fails here and leaves
                ' the row detached.
                Me.Rows.Add(rowrptCshPlacementSlipToTrusteeRow)
                ' Returns the same row instance now attached to Rows, so the caller can keep
                ' editing it directly.
                Return rowrptCshPlacementSlipToTrusteeRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCshTrnID(ByVal qCshTrnID As String) As rptCshPlacementSlipToTrusteeRow
                ' Rows.Find searches the primary key with a one-element key array. It returns
                ' Nothing when no row matches, and throws MissingPrimaryKeyException if the table
                ' has no primary key.
                Return CType(Me.Rows.Find(New Object() {qCshTrnID}),rptCshPlacementSlipToTrusteeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies schema only, not rows. It builds the new table through
                ' CreateInstance, which is why the cast to this typed class succeeds.
                Dim cln As rptCshPlacementSlipToTrusteeDataTable = CType(MyBase.Clone,rptCshPlacementSlipToTrusteeDataTable)
                ' Rebinds the clone's cached column fields to its own columns by name. Without
                ' this, the clone's accessors would stay unset instead of pointing at the copied
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Overriding this makes base operations that create a new table, such as Clone,
                ' produce this typed class instead of a plain DataTable.
                Return New rptCshPlacementSlipToTrusteeDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by exact column name, and a name that is missing yields
                ' Nothing rather than an error. This must run after the columns exist, as Clone
                ' does once the base copy has added them.
                Me.columnqCshTrnID = MyBase.Columns("qCshTrnID")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnRate = MyBase.Columns("Rate")
                Me.columnMaturityPrinciple = MyBase.Columns("MaturityPrinciple")
                Me.columnFaceValue = MyBase.Columns("FaceValue")
                Me.columnCost = MyBase.Columns("Cost")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnLiquidityProceed = MyBase.Columns("LiquidityProceed")
                Me.columnProceed = MyBase.Columns("Proceed")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqCshType = MyBase.Columns("qCshType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnSourceBankAccNo = MyBase.Columns("SourceBankAccNo")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnCustodianCode = MyBase.Columns("CustodianCode")
                Me.columnCustodianFee = MyBase.Columns("CustodianFee")
                Me.columnUploaded = MyBase.Columns("Uploaded")
                Me.columnErrDesc = MyBase.Columns("ErrDesc")
                Me.columnqOrderBreachID = MyBase.Columns("qOrderBreachID")
                Me.columnRolloverFlag = MyBase.Columns("RolloverFlag")
                Me.columnTenor = MyBase.Columns("Tenor")
                Me.columnFIDealer = MyBase.Columns("FIDealer")
                Me.columnInterestRM = MyBase.Columns("InterestRM")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnPrintPageFlag = MyBase.Columns("PrintPageFlag")
                Me.columnCPAccNo = MyBase.Columns("CPAccNo")
                Me.columnCPName = MyBase.Columns("CPName")
                Me.columnCPContactPerson = MyBase.Columns("CPContactPerson")
                Me.columnCPAddress = MyBase.Columns("CPAddress")
                Me.columnCPPostCode = MyBase.Columns("CPPostCode")
                Me.columnCPStateName = MyBase.Columns("CPStateName")
                Me.columnCPCityName = MyBase.Columns("CPCityName")
                Me.columnTrusteeCode = MyBase.Columns("TrusteeCode")
                Me.columnTrusteeName = MyBase.Columns("TrusteeName")
                Me.columnTrusteeContactCP = MyBase.Columns("TrusteeContactCP")
                Me.columnTrusteeAddress = MyBase.Columns("TrusteeAddress")
                Me.columnTrusteePostCode = MyBase.Columns("TrusteePostCode")
                Me.columnTrusteeCityName = MyBase.Columns("TrusteeCityName")
                Me.columnTrusteeStateName = MyBase.Columns("TrusteeStateName")
                Me.columnSourceBankCode = MyBase.Columns("SourceBankCode")
                Me.columnCshTypeDesc = MyBase.Columns("CshTypeDesc")
                Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
                ' The lookups run in the same order as the Add array, 54 in all. Adding a column
                ' means adding a field, a lookup here and a slot in that array together.
                Me.columnAdjustment = MyBase.Columns("Adjustment")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
