' Holds the column accessors and row helpers of a typed table of bond holding records, nested
' inside the DsProGenBo data set. Each column property returns a DataColumn held in a field of
' this table instance. The two Add members both end in Rows.Add, so key and constraint checks
' happen there and nowhere else in this class. The find function looks rows up by a three-part
' key. Clone and CreateInstance work as a pair: DataTable.Clone builds its copy through
' CreateInstance, and Clone then calls InitVars on that copy. Option Strict Off lets this file use
' implicit narrowing and late-bound conversions without compile errors.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_GarleNo
	
	Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
		
		Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
			
			''' <summary>
			''' Each Column property follows one pattern: it returns the DataColumn stored in a
			''' field of this instance, so callers can pass it to row.Item or row.IsNull and avoid a
			''' by-name string lookup. DebuggerNonUserCode makes the debugger step over these
			''' getters.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnKeyInBy
				End Get
			End Property
			
			''' <summary>
			''' The returned DataColumn belongs to this table instance alone. Indexing a row of a
			''' cloned or different table with it raises an ArgumentException because the column
			''' does not belong to that row's table.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqBndLink
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
				Get
					' Callers can read DataType, AllowDBNull or MaxLength off the returned column
					' to check a value before it reaches the positional Add, where a bad value
					' surfaces only as a conversion exception.
					Return Me.columnISINCode
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqAssetClass
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnStockName
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnDescription
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqIssuerCode
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
				Get
					' The matching parameter of the value-taking Add is a Double. ItemArray
					' assignment converts it to whatever DataType this column declares, so any
					' narrowing happens inside the row, not at the call.
					Return Me.columnIssuedSize
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqAssetAccType
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnStockCurrency
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
				Get
					' The column's ColumnName is the text to use in DataView sort strings or
					' Select filter expressions. The property name itself cannot be used there.
					Return Me.columnqCountryID
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnInactive
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnStockCycle
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnLowCostMV
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnListedFlag
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnIslamicFlag
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property BndSecqRankColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnBndSecqRank
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property RatingAgencyColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnRatingAgency
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property SingleIssueColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnSingleIssue
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnFrequency
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property CouponColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnCoupon
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property BndSecMaturityDateColumn() As Global.System.Data.DataColumn
				Get
					' This column is separate from the MaturityDate value passed earlier to Add.
					' Both are Date parameters filled by position, so swapping those two arguments
					' stores each date in the other column without any error.
					Return Me.columnBndSecMaturityDate
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property ExcelBasisColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnExcelBasis
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property HolBasisColumn() As Global.System.Data.DataColumn
				Get
					' Like the other Short parameters in Add, this value is widened or converted
					' to the column's DataType when the row's ItemArray is set.
					Return Me.columnHolBasis
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property SpreadColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnSpread
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property LCDAdjColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnLCDAdj
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property NCDAdjColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnNCDAdj
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property BndSecLCDColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnBndSecLCD
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property BndSecNCDColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnBndSecNCD
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property MaturityDate4NCDColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnMaturityDate4NCD
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property qBondTypeColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnqBondType
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property SpecialValuationColumn() As Global.System.Data.DataColumn
				Get
					' SpecialValuation is the only Boolean parameter of the value-taking Add. A
					' non-Boolean column type here would turn the conversion in ItemArray into a
					' runtime cast rather than a compile error.
					Return Me.columnSpecialValuation
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property CreditScoreColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnCreditScore
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property BndCustodianColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnBndCustodian
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property SecuredFlagColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnSecuredFlag
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property ForeignStockColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnForeignStock
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property CallableDateColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnCallableDate
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property BndTypeDescColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnBndTypeDesc
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property TermColumn() As Global.System.Data.DataColumn
				Get
					Return Me.columnTerm
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property ClassColumn() As Global.System.Data.DataColumn
				Get
					' In Add, the parameter for this column is named _Class because Class is a
					' reserved word in Visual Basic. The column property is free to keep the plain
					' name inside ClassColumn.
					Return Me.columnClass
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property PayCouponColumn() As Global.System.Data.DataColumn
				Get
					' PayCoupon is the last element of the value array built in Add, so it fills
					' the highest ordinal that array reaches.
					Return Me.columnPayCoupon
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
			Global.System.ComponentModel.Browsable(false)>  _
			Public ReadOnly Property Count() As Integer
				Get
					' Counts every row in Rows, including rows marked Deleted but not yet
					' accepted; an empty table gives 0. Browsable(false) keeps the property out of
					' designer property grids.
					Return Me.Rows.Count
				End Get
			End Property
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetBndHoldingSelectRow
				Get
					' The index is zero-based and passes straight to DataRowCollection. An index
					' below 0 or at or above Count raises IndexOutOfRangeException, and the row is
					' cast to the typed row class.
					Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
				End Get
			End Property
			
			''' <summary>
			''' The four events share one handler delegate type. Declaring them only creates
			''' subscription points: a handler added with AddHandler runs only when code in this
			''' class raises the event with RaiseEvent.
			''' </summary>
			<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event pvLorvoVexPositionMstHstGetBndHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEventHandler
			
			<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event pvLorvoVexPositionMstHstGetBndHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEventHandler
			
			<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event pvLorvoVexPositionMstHstGetBndHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEventHandler
			
			<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event pvLorvoVexPositionMstHstGetBndHoldingSelectRowDeleted As pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEventHandler
			
			''' <summary>
			''' Adds a row built elsewhere, usually from NewRow. DataRowCollection.Add raises
			''' ArgumentException if the row already belongs to this or another table, and
			''' ConstraintException if it breaks a unique key.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Overloads Sub AddpvLorvoVexPositionMstHstGetBndHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
				Me.Rows.Add(row)
			End Sub
			
			''' <summary>
			''' Builds, fills and attaches a row in one call, then returns it. Every parameter is a
			''' non-nullable value type or a String, so this overload cannot put DBNull into date or
			''' numeric columns. Callers that need nulls must build the row another way and add it
			''' through the other overload.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Overloads Function AddpvLorvoVexPositionMstHstGetBndHoldingSelectRow( _
						ByVal qMasterFlag As Integer,  _
						ByVal HistoryDate As Date,  _
						ByVal qMasterID As String,  _
						ByVal qProductType As String,  _
						ByVal PurchaseDate As Date,  _
						ByVal MarketValueDate As Date,  _
						ByVal MaturityDate As Date,  _
						ByVal qFundCode As String,  _
						ByVal qStockCode As String,  _
						ByVal ParcelID As String,  _
						ByVal UnitFaceValue As Decimal,  _
						ByVal CostSC As Decimal,  _
						ByVal CostFC As Decimal,  _
						ByVal DevCostFC As Decimal,  _
						ByVal Status As String,  _
						ByVal BookValue As Decimal,  _
						ByVal BookValue1Int As Decimal,  _
						ByVal MarketValueSC As Decimal,  _
						ByVal MarketValueFC As Decimal,  _
						ByVal RefMarketValueFC As Decimal,  _
						ByVal LastMarketValue As Decimal,  _
						ByVal ExchgRate As Double,  _
						ByVal UnrealisedGainsStock As Decimal,  _
						ByVal DRGainsStock As String,  _
						ByVal CRGainsStock As String,  _
						ByVal UnrealisedGainsExchg As Decimal,  _
						ByVal DRGainsExchg As String,  _
						ByVal CRGainsExchg As String,  _
						ByVal ValGains As Decimal,  _
						ByVal CheckValReturn As Double,  _
						ByVal Ratio As Double,  _
						ByVal PriceCurr As Double,  _
						ByVal PurchaseYTM As Double,  _
						ByVal ValueYTM As Double,  _
						ByVal AccruedInterest As Decimal,  _
						ByVal DRAccruedInt As String,  _
						ByVal CRAccruedInt As String,  _
						ByVal AmortAccreation As Decimal,  _
						ByVal DRAmortAccre As String,  _
						ByVal CRAmortAccre As String,  _
						ByVal Diminution As Decimal,  _
						ByVal DRDiminution As String,  _
						ByVal CRDiminution As String,  _
						ByVal qBankAccNo As String,  _
						ByVal qIntSector As Short,  _
						ByVal qRank As Double,  _
						ByVal Board As String,  _
						ByVal CloseCycle As Integer,  _
						ByVal LCD As Date,  _
						ByVal NCD As Date,  _
						ByVal BndCalc_c As Double,  _
						ByVal ExFaceValue As Decimal,  _
						ByVal ExPreAcq As Decimal,  _
						ByVal ExPreAcqSC As Decimal,  _
						ByVal PreAcqSC As Decimal,  _
						ByVal TestValue As Decimal,  _
						ByVal KeyInDate As Date,  _
						ByVal KeyInBy As String,  _
						ByVal qBndLink As String,  _
						ByVal ISINCode As String,  _
						ByVal qAssetClass As String,  _
						ByVal StockName As String,  _
						ByVal Description As String,  _
						ByVal qIssuerCode As String,  _
						ByVal IssuedSize As Double,  _
						ByVal qAssetAccType As String,  _
						ByVal StockCurrency As String,  _
						ByVal qCountryID As String,  _
						ByVal Inactive As Short,  _
						ByVal StockCycle As Integer,  _
						ByVal LowCostMV As Integer,  _
						ByVal ListedFlag As Short,  _
						ByVal IslamicFlag As Short,  _
						ByVal BndSecqRank As Double,  _
						ByVal RatingAgency As String,  _
						ByVal SingleIssue As String,  _
						ByVal Frequency As Short,  _
						ByVal Coupon As Double,  _
						ByVal BndSecMaturityDate As Date,  _
						ByVal ExcelBasis As Short,  _
						ByVal HolBasis As Short,  _
						ByVal Spread As Double,  _
						ByVal LCDAdj As Short,  _
						ByVal NCDAdj As Short,  _
						ByVal BndSecLCD As Date,  _
						ByVal BndSecNCD As Date,  _
						ByVal MaturityDate4NCD As Date,  _
						ByVal qBondType As String,  _
						ByVal SpecialValuation As Boolean,  _
						ByVal CreditScore As Double,  _
						ByVal BndCustodian As String,  _
						ByVal SecuredFlag As Short,  _
						ByVal ForeignStock As Short,  _
						ByVal CallableDate As Date,  _
						ByVal BndTypeDesc As String,  _
						ByVal Term As Short,  _
						ByVal _Class As Short,  _
						ByVal PayCoupon As Short) As pvLorvoVexPositionMstHstGetBndHoldingSelectRow
				' NewRow creates a detached row that carries the table's schema and column
				' defaults. It is not in Rows, and does not count toward Count, until the Add
				' below runs.
				Dim rowpvLorvoVexPositionMstHstGetBndHoldingSelectRow As pvLorvoVexPositionMstHstGetBndHoldingSelectRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
				' ItemArray assigns by position, so element i goes to the column at ordinal i. For
				' example, qMasterFlag lands in ordinal 0, HistoryDate in ordinal 1 and qMasterID
				' in ordinal 2. Any change to column order must be mirrored in this array, or
				' values shift silently into neighbouring columns.
				Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, KeyInDate, KeyInBy, qBndLink, ISINCode, qAssetClass, StockName, Description, qIssuerCode, IssuedSize, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, BndSecqRank, RatingAgency, SingleIssue, Frequency, Coupon, BndSecMaturityDate, ExcelBasis, HolBasis, Spread, LCDAdj, NCDAdj, BndSecLCD, BndSecNCD, MaturityDate4NCD, qBondType, SpecialValuation, CreditScore, BndCustodian, SecuredFlag, ForeignStock, CallableDate, BndTypeDesc, Term, _Class, PayCoupon}
				' The setter converts each element to its column's DataType and throws if a value
				' cannot convert. It also throws ArgumentException if the array holds more
				' elements than the table has columns.
				rowpvLorvoVexPositionMstHstGetBndHoldingSelectRow.ItemArray = columnValuesArray
				' Attaching the row is where key and constraint checks run. If Add throws, the row
				' stays detached and the function exits without returning it, so nothing
				' half-added remains in the table.
				Me.Rows.Add(rowpvLorvoVexPositionMstHstGetBndHoldingSelectRow)
				' The caller gets the attached row, whose RowState is now Added. Later edits
				' through this reference are tracked against the table.
				Return rowpvLorvoVexPositionMstHstGetBndHoldingSelectRow
			End Function
			
			''' <summary>
			''' Looks a row up by its primary key values in the order flag, date, id, which must
			''' match the order of the table's PrimaryKey columns. DataRowCollection.Find raises
			''' MissingPrimaryKeyException when no primary key is defined.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstGetBndHoldingSelectRow
				' When no row matches, Find returns Nothing, and CType of Nothing yields Nothing.
				' Callers must test for Nothing before using the result.
				Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
			End Function
			
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Overrides Function Clone() As Global.System.Data.DataTable
				' MyBase.Clone copies the structure (columns and constraints) but no rows. It
				' builds the new table through CreateInstance, which is why the cast to this typed
				' table succeeds.
				Dim cln As pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable)
				' InitVars is called on the copy, not on Me, so whatever it sets up refers to the
				' copy's own columns and not to the original's.
				cln.InitVars
				' The copy is returned with the DataTable return type the override requires.
				' Callers cast it back to use the typed members.
				Return cln
			End Function
			
			''' <summary>
			''' DataTable calls CreateInstance whenever it needs a new table of the same kind, as in
			''' Clone and Copy.
			''' </summary>
			<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
			Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
				' Returning this typed table, not a plain DataTable, is what keeps the cast in
				' Clone from raising InvalidCastException.
				Return New pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable()
			End Function
			
		End Class
		
	End Class
	
End Namespace
