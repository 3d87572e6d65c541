' Gives typed access to one table of a typed DataSet, with 99 columns and rows found by three
' values in the order qMasterFlag, HistoryDate, qMasterID. InitVars looks up each column by name
' and caches it in a field. The Column properties only return those cached fields, so they mean
' something only after InitVars has run, and Clone runs it again on the copy. Rows come in either
' as ready-made row objects or through the long add function, which puts its 99 arguments into
' ItemArray by position before Rows.Add applies the table's constraints. Option Strict Off lets
' implicit narrowing conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBNDHoldingRow)
            
            ''' <summary>
            ''' Returns the field InitVars filled for Coupon. It is Nothing before InitVars runs,
            ''' and also when the table has no column named "Coupon", because a lookup by name
            ''' returns Nothing instead of throwing. The add function takes Coupon as a Double at
            ''' index 77 of its value array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CouponColumn() As Global.System.Data.DataColumn
                Get
                    ' The field holds the DataColumn object itself, so renaming the column keeps
                    ' this property working. A later InitVars call, however, looks up the old name
                    ' "Coupon" and sets the field to Nothing.
                    Return Me.columnCoupon
                End Get
            End Property
            
            ''' <summary>
            ''' The add function passes this value at index 78 as a Date, a value type, so that path
            ''' always stores a date here and never DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndSecMaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndSecMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Taken as a Short at index 79 of the add function's array; ItemArray converts it to
            ''' whatever DataType this column actually has.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExcelBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExcelBasis
                End Get
            End Property
            
            ''' <summary>
            ''' Index 80 of the add function's array, passed as a Short.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HolBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHolBasis
                End Get
            End Property
            
            ''' <summary>
            ''' Index 81 of the add function's array, passed as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SpreadColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSpread
                End Get
            End Property
            
            ''' <summary>
            ''' Index 82 of the add function's array, passed as a Short; the same holds for NCDAdj
            ''' at the next index.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDAdjColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCDAdj
                End Get
            End Property
            
            ''' <summary>
            ''' Index 83 of the add function's array; a value ends up here only if this column's
            ''' ordinal is 83.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDAdjColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCDAdj
                End Get
            End Property
            
            ''' <summary>
            ''' Index 84 of the add function's array, passed as a Date, so the add function cannot
            ''' leave it empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndSecLCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndSecLCD
                End Get
            End Property
            
            ''' <summary>
            ''' Index 85 of the add function's array, passed as a Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndSecNCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndSecNCD
                End Get
            End Property
            
            ''' <summary>
            ''' Index 86 of the add function's array, passed as a Date, like the two columns before
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate4NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate4NCD
                End Get
            End Property
            
            ''' <summary>
            ''' Index 87 of the add function's array and passed as a String, so unlike the Date and
            ''' numeric columns around it, a caller can pass Nothing here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBondTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBondType
                End Get
            End Property
            
            ''' <summary>
            ''' Index 88 of the add function's array; it is the only Boolean argument that function
            ''' takes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SpecialValuationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSpecialValuation
                End Get
            End Property
            
            ''' <summary>
            ''' Index 89 of the add function's array, passed as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditScoreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditScore
                End Get
            End Property
            
            ''' <summary>
            ''' Index 90 of the add function's array, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCustodianColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndCustodian
                End Get
            End Property
            
            ''' <summary>
            ''' Index 91 of the add function's array, passed as a Short.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecuredFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecuredFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Index 92 of the add function's array, passed as a Short.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnForeignStock
                End Get
            End Property
            
            ''' <summary>
            ''' Index 93 of the add function's array, passed as a Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CallableDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCallableDate
                End Get
            End Property
            
            ''' <summary>
            ''' Index 94 of the add function's array, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndTypeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndTypeDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Index 95 of the add function's array, passed as a Short.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TermColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTerm
                End Get
            End Property
            
            ''' <summary>
            ''' The column is looked up as "Class", while this property is ClassColumn and the add
            ''' parameter is _Class. Class is a Visual Basic keyword, so the parameter needs its
            ''' underscore. The value sits at index 96.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClass
                End Get
            End Property
            
            ''' <summary>
            ''' Index 97 of the add function's array, passed as a Short.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayCouponColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayCoupon
                End Get
            End Property
            
            ''' <summary>
            ''' Last entry, index 98, of the add function's 99-value array, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted, because the collection keeps them until AcceptChanges. Browsable(false)
            ''' keeps the property out of designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes by position into Rows, so an index below zero or at or beyond Count throws
            ''' from the collection. The CType throws InvalidCastException if the row stored there
            ''' is not the typed row class. Rows marked Deleted are returned like any other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetBNDHoldingRow
                Get
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetBNDHoldingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row the caller has already filled. The row must come from this table's NewRow
            ''' and must not yet belong to a table, or Rows.Add throws. Key and unique constraints
            ''' are checked here, so a duplicate three-part key throws ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetBNDHoldingRow(ByVal row As pvLorvoVexPositionMstHstGetBNDHoldingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, taking one argument per column in the
            ''' same order as the value array. Because Date, numeric and Boolean arguments are value
            ''' types, this path cannot leave those columns as DBNull. To store DBNull, fill a row
            ''' from NewRow and add it with the overload above, or change the returned row
            ''' afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstGetBNDHoldingRow( _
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
                        ByVal PayCoupon As Short,  _
                        ByVal qInvType As String) As pvLorvoVexPositionMstHstGetBNDHoldingRow
                ' NewRow gives a detached row carrying this table's columns and their default
                ' values; nothing is added to Rows until the Rows.Add call below.
                Dim rowpvLorvoVexPositionMstHstGetBNDHoldingRow As pvLorvoVexPositionMstHstGetBNDHoldingRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetBNDHoldingRow)
                ' Values go in by position: index 0 is qMasterFlag and index 98 is qInvType, 99
                ' values, one for each column InitVars binds. Each value lands in the column at
                ' the same ordinal, so changing the table's column order without changing this
                ' list puts values in the wrong columns or makes the conversion fail.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, KeyInDate, KeyInBy, qBndLink, ISINCode, qAssetClass, StockName, Description, qIssuerCode, IssuedSize, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, BndSecqRank, RatingAgency, SingleIssue, Frequency, Coupon, BndSecMaturityDate, ExcelBasis, HolBasis, Spread, LCDAdj, NCDAdj, BndSecLCD, BndSecNCD, MaturityDate4NCD, qBondType, SpecialValuation, CreditScore, BndCustodian, SecuredFlag, ForeignStock, CallableDate, BndTypeDesc, Term, _Class, PayCoupon, qInvType}
                ' Setting ItemArray converts each value to its column's DataType. It throws if a
                ' value cannot be converted or if the array is longer than the column count; a
                ' failed assignment leaves the row detached.
                rowpvLorvoVexPositionMstHstGetBNDHoldingRow.ItemArray = columnValuesArray
                ' Constraint checks run at this point, so a duplicate key throws here and the row
                ' is never returned.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetBNDHoldingRow)
                ' Returns the attached row so the caller can read or change columns directly, for
                ' example setting one to DBNull, which the arguments above cannot do.
                Return rowpvLorvoVexPositionMstHstGetBNDHoldingRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by the three key values. It works only when the table's primary key
            ''' is exactly these three columns in this order, because Rows.Find matches values to
            ''' key columns by position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstGetBNDHoldingRow
                ' Returns Nothing when no row matches. Rows.Find throws MissingPrimaryKeyException
                ' if no primary key is set, and ArgumentException if the key has a different
                ' number of columns. HistoryDate must equal the stored Date exactly, including its
                ' time part, for a match.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstGetBNDHoldingRow)
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema, constraints and primary key but no rows. It builds
            ''' the new object through CreateInstance, which is why the cast to this class succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pvLorvoVexPositionMstHstGetBNDHoldingDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetBNDHoldingDataTable)
                ' Rebinds the copy's cached column fields to the columns the copy actually holds,
                ' so its Column properties point at the copy's columns and not at this table's.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it needs a new empty instance, as in Clone, so copies
            ''' stay this typed class instead of becoming a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvLorvoVexPositionMstHstGetBNDHoldingDataTable()
            End Function
            
            ''' <summary>
            ''' Caches every column by its exact name from this table's Columns collection. A name
            ''' that is not found stores Nothing instead of throwing, so a schema mismatch shows up
            ''' only when the matching Column property is used. The order of the lookups does not
            ''' affect column ordinals.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The first three lookups are the columns whose values
                ' FindByqMasterFlagHistoryDateqMasterID passes, in the same order.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnDevCostFC = MyBase.Columns("DevCostFC")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                Me.columnValGains = MyBase.Columns("ValGains")
                Me.columnCheckValReturn = MyBase.Columns("CheckValReturn")
                Me.columnRatio = MyBase.Columns("Ratio")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnDRAccruedInt = MyBase.Columns("DRAccruedInt")
                Me.columnCRAccruedInt = MyBase.Columns("CRAccruedInt")
                Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
                Me.columnDRAmortAccre = MyBase.Columns("DRAmortAccre")
                Me.columnCRAmortAccre = MyBase.Columns("CRAmortAccre")
                Me.columnDiminution = MyBase.Columns("Diminution")
                Me.columnDRDiminution = MyBase.Columns("DRDiminution")
                Me.columnCRDiminution = MyBase.Columns("CRDiminution")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
                Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
                Me.columnTestValue = MyBase.Columns("TestValue")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqBndLink = MyBase.Columns("qBndLink")
                Me.columnISINCode = MyBase.Columns("ISINCode")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
                Me.columnIssuedSize = MyBase.Columns("IssuedSize")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnStockCycle = MyBase.Columns("StockCycle")
                Me.columnLowCostMV = MyBase.Columns("LowCostMV")
                Me.columnListedFlag = MyBase.Columns("ListedFlag")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                Me.columnBndSecqRank = MyBase.Columns("BndSecqRank")
                Me.columnRatingAgency = MyBase.Columns("RatingAgency")
                Me.columnSingleIssue = MyBase.Columns("SingleIssue")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnCoupon = MyBase.Columns("Coupon")
                Me.columnBndSecMaturityDate = MyBase.Columns("BndSecMaturityDate")
                Me.columnExcelBasis = MyBase.Columns("ExcelBasis")
                Me.columnHolBasis = MyBase.Columns("HolBasis")
                Me.columnSpread = MyBase.Columns("Spread")
                Me.columnLCDAdj = MyBase.Columns("LCDAdj")
                Me.columnNCDAdj = MyBase.Columns("NCDAdj")
                Me.columnBndSecLCD = MyBase.Columns("BndSecLCD")
                Me.columnBndSecNCD = MyBase.Columns("BndSecNCD")
                Me.columnMaturityDate4NCD = MyBase.Columns("MaturityDate4NCD")
                Me.columnqBondType = MyBase.Columns("qBondType")
                Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
                Me.columnCreditScore = MyBase.Columns("CreditScore")
                Me.columnBndCustodian = MyBase.Columns("BndCustodian")
                Me.columnSecuredFlag = MyBase.Columns("SecuredFlag")
                Me.columnForeignStock = MyBase.Columns("ForeignStock")
                Me.columnCallableDate = MyBase.Columns("CallableDate")
                Me.columnBndTypeDesc = MyBase.Columns("BndTypeDesc")
                Me.columnTerm = MyBase.Columns("Term")
                ' The lookup uses plain "Class", even though the property is ClassColumn and the
                ' add parameter is _Class.
                Me.columnClass = MyBase.Columns("Class")
                Me.columnPayCoupon = MyBase.Columns("PayCoupon")
                ' qInvType is looked up last, which matches its final position, index 98, in the
                ' add function's value array.
                Me.columnqInvType = MyBase.Columns("qInvType")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
