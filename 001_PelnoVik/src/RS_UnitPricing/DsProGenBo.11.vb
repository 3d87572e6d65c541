Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBNDHoldingRow)
            
            ''' <summary>
            ''' Each column accessor returns the field bound by InitVars. Before InitVars runs, or
            ''' after a schema change that drops the column, it returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CouponColumn() As DataColumn
                Get
                    ' Callers pass this handle to a row indexer, as in row(table.CouponColumn),
                    ' which finds the field without matching a name string. The Add overload
                    ' places its Coupon argument, a Double, at index 77 of the row's ItemArray.
                    Return Me.columnCoupon
                End Get
            End Property
            
            ''' <summary>
            ''' A handle returned by any of these accessors belongs to this table instance only.
            ''' Using it to index a row of another table, a clone included, throws because the
            ''' column is not part of that row's table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BndSecMaturityDateColumn() As DataColumn
                Get
                    ' Add passes BndSecMaturityDate as a Date at index 78. It is stored apart from
                    ' MaturityDate, which is the Date at index 6, so the two values are written
                    ' and read independently.
                    Return Me.columnBndSecMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ExcelBasisColumn() As DataColumn
                Get
                    ' ExcelBasis and HolBasis both arrive in Add as Short values, at indices 79
                    ' and 80, and each has its own column and accessor.
                    Return Me.columnExcelBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property HolBasisColumn() As DataColumn
                Get
                    Return Me.columnHolBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SpreadColumn() As DataColumn
                Get
                    ' Spread is the Double at index 81 in Add, between HolBasis at 80 and LCDAdj
                    ' at 82.
                    Return Me.columnSpread
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LCDAdjColumn() As DataColumn
                Get
                    ' LCDAdj and NCDAdj are the Short values at indices 82 and 83 in Add. They are
                    ' separate from the LCD and NCD Date columns at 48 and 49, and from BndSecLCD
                    ' and BndSecNCD at 84 and 85.
                    Return Me.columnLCDAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NCDAdjColumn() As DataColumn
                Get
                    Return Me.columnNCDAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BndSecLCDColumn() As DataColumn
                Get
                    ' BndSecLCD and BndSecNCD take the Date values at indices 84 and 85. A Date
                    ' parameter cannot be null in Visual Basic, so passing Nothing to Add stores
                    ' the Date default value, not DBNull.
                    Return Me.columnBndSecLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BndSecNCDColumn() As DataColumn
                Get
                    Return Me.columnBndSecNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MaturityDate4NCDColumn() As DataColumn
                Get
                    ' MaturityDate4NCD is the Date at index 86. It is the third maturity-related
                    ' date in the row, after MaturityDate at 6 and BndSecMaturityDate at 78.
                    Return Me.columnMaturityDate4NCD
                End Get
            End Property
            
            ''' <summary>
            ''' Visual Basic names are case-insensitive, so QBondTypeColumn resolves to this same
            ''' property. Nothing links the property name to the column name qBondType that InitVars
            ''' looks up, so renaming the property leaves the column unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qBondTypeColumn() As DataColumn
                Get
                    Return Me.columnqBondType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SpecialValuationColumn() As DataColumn
                Get
                    ' SpecialValuation is the only Boolean among the 99 parameters of Add, and it
                    ' sits at index 88.
                    Return Me.columnSpecialValuation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CreditScoreColumn() As DataColumn
                Get
                    ' CreditScore is the Double at index 89 in Add, and BndCustodian is the String
                    ' at index 90.
                    Return Me.columnCreditScore
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BndCustodianColumn() As DataColumn
                Get
                    Return Me.columnBndCustodian
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SecuredFlagColumn() As DataColumn
                Get
                    ' SecuredFlag and ForeignStock arrive in Add as Short values at indices 91 and
                    ' 92. The flag columns bound earlier, Inactive, ListedFlag and IslamicFlag,
                    ' are Short values in Add as well.
                    Return Me.columnSecuredFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ForeignStockColumn() As DataColumn
                Get
                    Return Me.columnForeignStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CallableDateColumn() As DataColumn
                Get
                    ' CallableDate is the Date at index 93. As with every Date parameter of Add, a
                    ' row built through Add cannot leave this column as DBNull.
                    Return Me.columnCallableDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BndTypeDescColumn() As DataColumn
                Get
                    ' BndTypeDesc is the String at index 94, and qBondType at index 87 is a
                    ' separate String column.
                    Return Me.columnBndTypeDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TermColumn() As DataColumn
                Get
                    ' Term is the Short at index 95 in Add.
                    Return Me.columnTerm
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ClassColumn() As DataColumn
                Get
                    ' Only the bare word Class is reserved, so the accessor can be named
                    ' ClassColumn. Add fills this column from its _Class parameter at index 96.
                    Return Me.columnClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PayCouponColumn() As DataColumn
                Get
                    ' PayCoupon is a Short at index 97. It is a different column from Coupon,
                    ' which is the Double at index 77, so the two must not be swapped when rows
                    ' are read.
                    Return Me.columnPayCoupon
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    ' qInvType is the last column, filled from index 98, the final ItemArray
                    ' entry. An ItemArray longer than the column count throws, while a shorter one
                    ' leaves the trailing columns at their defaults.
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' This is kept out of designer property lists. It reads Rows.Count directly, so it
            ''' always agrees with the row collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts rows marked Deleted but not yet accepted, so it can be larger
                    ' than the number of live positions.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Because this is the Default property, table(i) is shorthand for table.Item(i). The
            ''' cast hands back the typed row, so callers can read its fields without converting
            ''' each one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetBNDHoldingRow
                Get
                    ' The index is zero-based, and an index outside 0 to Count - 1 throws. Rows
                    ' marked Deleted are still returned here, and reading their fields throws.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetBNDHoldingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Changing and Deleting handlers run before the change takes effect, and Changed and
            ''' Deleted handlers run after it. A handler that throws during Changing or Deleting
            ''' stops that change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowChanging As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' All four row events use the same handler type, so one handler method can be attached
            ''' to several of them and can tell them apart through its event arguments.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowChanged As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting fires when Delete is called on a row of this table, while the row still
            ''' holds its current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowDeleting As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' After Deleted fires, a row that was already accepted stays in Rows until
            ''' AcceptChanges removes it. A row that was added but never accepted is removed at
            ''' once.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowDeleted As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' This overload lets a caller fill a row field by field before adding it. The long
            ''' overload below fills every column in a single ItemArray assignment. Constraint
            ''' checks at Rows.Add apply the same way to both.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetBNDHoldingRow(ByVal row As pvLorvoVexPositionMstHstGetBNDHoldingRow)
                ' The row must be detached, normally one just made with this table's NewRow.
                ' Adding a row that already belongs to this or another table throws.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Every column receives a value from its own argument. Value-typed parameters such as
            ''' Date, Decimal and Short cannot carry null, so this overload cannot leave those
            ''' columns as DBNull; use the row overload above for that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
                ' NewRow gives a detached row that carries this table's schema and column
                ' defaults. It does not count in Rows and is not found by Find until it is added.
                Dim rowpvLorvoVexPositionMstHstGetBNDHoldingRow As pvLorvoVexPositionMstHstGetBNDHoldingRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetBNDHoldingRow)
                ' ItemArray assigns values by position, so this array's order must match the
                ' table's column order exactly. The 99 entries here line up one to one with the 99
                ' columns bound in InitVars. For example, qMasterFlag, HistoryDate and qMasterID
                ' sit at positions 0, 1 and 2. A parameter added, dropped or reordered here
                ' without the same change to the columns puts values into the wrong columns. If
                ' the two types happen to convert, no error is raised.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, KeyInDate, KeyInBy, qBndLink, ISINCode, qAssetClass, StockName, Description, qIssuerCode, IssuedSize, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, BndSecqRank, RatingAgency, SingleIssue, Frequency, Coupon, BndSecMaturityDate, ExcelBasis, HolBasis, Spread, LCDAdj, NCDAdj, BndSecLCD, BndSecNCD, MaturityDate4NCD, qBondType, SpecialValuation, CreditScore, BndCustodian, SecuredFlag, ForeignStock, CallableDate, BndTypeDesc, Term, _Class, PayCoupon, qInvType}
                ' Values are converted to each column's type while they are assigned. A value that
                ' cannot convert throws before the row joins the table, so a failed call leaves
                ' the table unchanged. The row is filled before Add, so it enters the table
                ' complete rather than field by field.
                rowpvLorvoVexPositionMstHstGetBNDHoldingRow.ItemArray = columnValuesArray
                ' This is where the key constraint is checked. A row whose flag, history date and
                ' master ID match an existing row can be rejected here. In that case no row is
                ' added and nothing is returned.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetBNDHoldingRow)
                ' The returned row is the same object now held in Rows. Edits made through it
                ' change the table directly and raise this table's change events.
                Return rowpvLorvoVexPositionMstHstGetBNDHoldingRow
            End Function
            
            ''' <summary>
            ''' Find uses the table's primary key index rather than scanning Rows. HistoryDate is
            ''' compared as a full Date value, time included, and whether qMasterID ignores letter
            ''' case depends on the table's CaseSensitive setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstGetBNDHoldingRow
                ' The three values must follow the primary key's column order: flag, history date,
                ' then master ID. Find returns Nothing when no row matches, so callers must test
                ' for Nothing before using the result. Without a primary key on the table, Find
                ' throws instead of returning Nothing.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstGetBNDHoldingRow)
            End Function
            
            ''' <summary>
            ''' Event handlers are not carried over to the new instance. Handlers attached to this
            ''' table stay with it, and the clone starts with none.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the table's structure only, not its rows. It builds the
                ' new instance through CreateInstance, which is why this cast to the typed table
                ' succeeds.
                Dim cln As pvLorvoVexPositionMstHstGetBNDHoldingDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetBNDHoldingDataTable)
                ' The copied table's column fields start out unset, because the base Clone does
                ' not fill them. Without this call, accessors such as CouponColumn on the clone
                ' would return Nothing.
                cln.InitVars
                ' The returned clone has no rows and belongs to no DataSet, even when this table
                ' does.
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this to make new instances during Clone and Copy. Returning
                ' the typed table keeps those copies castable to this type; returning a plain
                ' DataTable would make the cast in Clone fail.
                Return New pvLorvoVexPositionMstHstGetBNDHoldingDataTable()
            End Function
            
            ''' <summary>
            ''' InitVars only reads the Columns collection and assigns fields. It adds, removes and
            ''' checks nothing, so a second call just rebinds the same fields to whatever columns
            ''' exist at that moment.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each column is looked up by its exact schema name. A name with no matching
                ' column yields Nothing rather than an error, and that surfaces later as a null
                ' reference wherever the column is used. This must run after the columns exist and
                ' again on every clone.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                ' Lookup by name first tries an exact match and then a match that ignores case, so
                ' a schema column spelled historydate would still bind here.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                ' qMasterFlag, HistoryDate and qMasterID are the three values that
                ' FindByqMasterFlagHistoryDateqMasterID passes to Find. A rename here therefore
                ' also affects key lookups that go through these accessors.
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                ' ParcelID is the String at index 9 in Add, after qFundCode at 7 and qStockCode at
                ' 8.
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
                ' ExchgRate arrives in Add as a Double, while the cost and value amounts around it
                ' are Decimal. In Visual Basic, multiplying a Decimal by a Double gives a Double,
                ' so arithmetic mixing the two loses Decimal precision.
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                ' The DR and CR names come in pairs, here at indices 23 and 24 of Add, and both
                ' members of each pair are String parameters. Each member binds to its own field,
                ' so swapping two names here would silently cross the accessors.
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                ' ValGains is the Decimal at index 28, and CheckValReturn and Ratio follow as
                ' Double values at 29 and 30.
                Me.columnValGains = MyBase.Columns("ValGains")
                Me.columnCheckValReturn = MyBase.Columns("CheckValReturn")
                Me.columnRatio = MyBase.Columns("Ratio")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                ' AccruedInterest, AmortAccreation and Diminution are the Decimal values at 34, 37
                ' and 40 in Add. Each is followed by its own DR and CR String pair.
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
                ' qIntSector is a Short at index 44, while qRank is a Double at 45. BndSecqRank,
                ' bound further down, is a separate Double column at 73.
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                ' LCD and NCD are the Dates at indices 48 and 49. They are bound to fields
                ' separate from BndSecLCD and BndSecNCD further down.
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                ' The underscore in BndCalc_c is part of the schema name. In _Class, by contrast,
                ' the underscore belongs only to the Add parameter and is not part of the column
                ' name.
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
                Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
                Me.columnTestValue = MyBase.Columns("TestValue")
                ' KeyInDate and KeyInBy are the Date and String at indices 56 and 57 in Add.
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqBndLink = MyBase.Columns("qBndLink")
                ' ISINCode is the String at index 59. It is an ordinary column here and takes no
                ' part in the key passed to Find.
                Me.columnISINCode = MyBase.Columns("ISINCode")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
                Me.columnIssuedSize = MyBase.Columns("IssuedSize")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                ' Inactive is a Short at index 68, between qCountryID at 67 and StockCycle at 69.
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnStockCycle = MyBase.Columns("StockCycle")
                Me.columnLowCostMV = MyBase.Columns("LowCostMV")
                Me.columnListedFlag = MyBase.Columns("ListedFlag")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                Me.columnBndSecqRank = MyBase.Columns("BndSecqRank")
                Me.columnRatingAgency = MyBase.Columns("RatingAgency")
                Me.columnSingleIssue = MyBase.Columns("SingleIssue")
                ' Frequency is the Short at index 76, directly before Coupon at 77.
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
                ' The lookup uses the lowercase-q schema name. The matching accessor,
                ' qBondTypeColumn, reads the field assigned here.
                Me.columnqBondType = MyBase.Columns("qBondType")
                Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
                Me.columnCreditScore = MyBase.Columns("CreditScore")
                Me.columnBndCustodian = MyBase.Columns("BndCustodian")
                Me.columnSecuredFlag = MyBase.Columns("SecuredFlag")
                Me.columnForeignStock = MyBase.Columns("ForeignStock")
                Me.columnCallableDate = MyBase.Columns("CallableDate")
                Me.columnBndTypeDesc = MyBase.Columns("BndTypeDesc")
                Me.columnTerm = MyBase.Columns("Term")
                ' The schema column is named Class. Because Class is a reserved word in Visual
                ' Basic, the field and the Add parameter use columnClass and _Class. The name
                ' looked up here must stay "Class".
                Me.columnClass = MyBase.Columns("Class")
                ' PayCoupon and qInvType are the last two lookups, matching indices 97 and 98 of
                ' the Add array.
                Me.columnPayCoupon = MyBase.Columns("PayCoupon")
                ' A new column needs its own field, a lookup here, an accessor and an Add
                ' parameter in the matching ItemArray position, or its accessor returns Nothing.
                Me.columnqInvType = MyBase.Columns("qInvType")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
