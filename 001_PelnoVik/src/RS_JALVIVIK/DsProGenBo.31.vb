Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBNDHoldingRow)
            
            ''' <summary>
            ''' Each column property returns the field set by InitVars. It stays valid only while
            ''' InitVars has run against this table's own Columns collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CouponColumn() As DataColumn
                Get
                    ' Returns the DataColumn object itself, not a row value. Callers use it as a
                    ' key into a row, as in row(table.CouponColumn), or with IsNull, so no lookup
                    ' by name string is needed. The full add overload takes Coupon as a Double,
                    ' the 78th value, which lands at ItemArray index 77.
                    Return Me.columnCoupon
                End Get
            End Property
            
            ''' <summary>
            ''' BndSecMaturityDate is a separate column from MaturityDate and MaturityDate4NCD. The
            ''' full add overload fills the three from different Date parameters at positions 7, 79
            ''' and 87. Because they share a type, passing them in the wrong order compiles and adds
            ''' the row without any error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndSecMaturityDateColumn() As DataColumn
                Get
                    Return Me.columnBndSecMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' ExcelBasis and HolBasis are both Short and sit side by side at positions 80 and 81
            ''' of the full add overload. Swapping them is accepted silently, since both values fit
            ''' either column's parameter type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExcelBasisColumn() As DataColumn
                Get
                    Return Me.columnExcelBasis
                End Get
            End Property
            
            ''' <summary>
            ''' Like every column property in this class, this returns Nothing if InitVars found no
            ''' column named "HolBasis". Code that then indexes a row with the returned value fails
            ''' only at that later point, away from the real cause.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HolBasisColumn() As DataColumn
                Get
                    Return Me.columnHolBasis
                End Get
            End Property
            
            ''' <summary>
            ''' Spread is passed to the full add overload as a Double. Money amounts such as CostSC,
            ''' BookValue or AccruedInterest are passed as Decimal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SpreadColumn() As DataColumn
                Get
                    Return Me.columnSpread
                End Get
            End Property
            
            ''' <summary>
            ''' LCDAdj and NCDAdj are Shorts at positions 83 and 84, right after Spread and before
            ''' BndSecLCD.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDAdjColumn() As DataColumn
                Get
                    Return Me.columnLCDAdj
                End Get
            End Property
            
            ''' <summary>
            ''' NCDAdj is filled from its own Short parameter. Nothing in this class ties its value
            ''' to NCD or BndSecNCD.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDAdjColumn() As DataColumn
                Get
                    Return Me.columnNCDAdj
                End Get
            End Property
            
            ''' <summary>
            ''' BndSecLCD and BndSecNCD are distinct from LCD and NCD. InitVars looks each of the
            ''' four up by its own name, and the full add overload fills them at positions 85, 86,
            ''' 49 and 50.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndSecLCDColumn() As DataColumn
                Get
                    Return Me.columnBndSecLCD
                End Get
            End Property
            
            ''' <summary>
            ''' Reading BndSecNCD where NCD was meant returns a valid but different column, so the
            ''' mix-up shows up only in the values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndSecNCDColumn() As DataColumn
                Get
                    Return Me.columnBndSecNCD
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityDate4NCD comes in as a Date at position 87, just after BndSecNCD.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate4NCDColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate4NCD
                End Get
            End Property
            
            ''' <summary>
            ''' qBondType is a String parameter at position 88, one of the columns the full add
            ''' overload fills from a reference type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBondTypeColumn() As DataColumn
                Get
                    Return Me.columnqBondType
                End Get
            End Property
            
            ''' <summary>
            ''' SpecialValuation is the only Boolean parameter of the full add overload, at position
            ''' 89.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SpecialValuationColumn() As DataColumn
                Get
                    Return Me.columnSpecialValuation
                End Get
            End Property
            
            ''' <summary>
            ''' CreditScore is passed as a Double at position 90. BndSecqRank and qRank, at
            ''' positions 74 and 46, are Doubles too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditScoreColumn() As DataColumn
                Get
                    Return Me.columnCreditScore
                End Get
            End Property
            
            ''' <summary>
            ''' BndCustodian is a String at position 91, between CreditScore and SecuredFlag.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCustodianColumn() As DataColumn
                Get
                    Return Me.columnBndCustodian
                End Get
            End Property
            
            ''' <summary>
            ''' SecuredFlag and ForeignStock are adjacent Shorts at positions 92 and 93. As with
            ''' ExcelBasis and HolBasis, a swap between them is not caught.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecuredFlagColumn() As DataColumn
                Get
                    Return Me.columnSecuredFlag
                End Get
            End Property
            
            ''' <summary>
            ''' ForeignStock has the same Short type as the other flag-like columns, such as
            ''' ListedFlag, IslamicFlag and Inactive. Its range is not checked anywhere in this
            ''' class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignStockColumn() As DataColumn
                Get
                    Return Me.columnForeignStock
                End Get
            End Property
            
            ''' <summary>
            ''' CallableDate is a Date at position 94. A row added through the full overload
            ''' therefore always carries some CallableDate value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CallableDateColumn() As DataColumn
                Get
                    Return Me.columnCallableDate
                End Get
            End Property
            
            ''' <summary>
            ''' BndTypeDesc is a String at position 95.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndTypeDescColumn() As DataColumn
                Get
                    Return Me.columnBndTypeDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Term is a Short at position 96. It comes just before the parameter named _Class,
            ''' which fills the column "Class".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TermColumn() As DataColumn
                Get
                    Return Me.columnTerm
                End Get
            End Property
            
            ''' <summary>
            ''' Three names must agree here: the property ClassColumn, the field columnClass, and
            ''' the name "Class" that InitVars looks up in Columns. Renaming any one of them without
            ''' the others leaves this property returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClassColumn() As DataColumn
                Get
                    Return Me.columnClass
                End Get
            End Property
            
            ''' <summary>
            ''' PayCoupon is a Short at position 98. It is a separate column from Coupon, which is a
            ''' Double at position 78.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayCouponColumn() As DataColumn
                Get
                    Return Me.columnPayCoupon
                End Get
            End Property
            
            ''' <summary>
            ''' qInvType is the last parameter, position 99, ItemArray index 98. It is also the last
            ''' field InitVars assigns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' Count reads Rows.Count on every call, so no stale total is cached. A row taken out
            ''' with Rows.Remove leaves the count at once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked deleted until changes are accepted, so this
                    ' can exceed the number of live rows. Browsable(False) hides it from
                    ' design-time property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' As the Default property, Item lets callers write table(0) to get the first row
            ''' already typed, with no cast at the call site.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetBNDHoldingRow
                Get
                    ' The index is zero-based over Rows, deleted rows included. An index outside 0
                    ' to Count - 1 throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetBNDHoldingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' After Add, the row's RowState goes from Detached to Added. It stays Added until
            ''' AcceptChanges or RejectChanges is called on the row, the table or its DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetBNDHoldingRow(ByVal row As pvLorvoVexPositionMstHstGetBNDHoldingRow)
                ' The row must come from this table's NewRow and must not already belong to a
                ' table, or Add throws. If a primary key is set, a row whose key is already
                ' present throws ConstraintException.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' This overload builds, fills and adds the row in one call and returns it. The
            ''' returned row is already attached, so changes made to it raise the table's row change
            ''' events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstGetBNDHoldingRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal qBndLink As String, ByVal ISINCode As String, ByVal qAssetClass As String, ByVal StockName As String, ByVal Description As String, ByVal qIssuerCode As String, ByVal IssuedSize As Double, ByVal qAssetAccType As String, ByVal StockCurrency As String, ByVal qCountryID As String, ByVal Inactive As Short, ByVal StockCycle As Integer, ByVal LowCostMV As Integer, ByVal ListedFlag As Short, ByVal IslamicFlag As Short, ByVal BndSecqRank As Double, ByVal RatingAgency As String, ByVal SingleIssue As String, ByVal Frequency As Short, ByVal Coupon As Double, ByVal BndSecMaturityDate As Date, ByVal ExcelBasis As Short, ByVal HolBasis As Short, ByVal Spread As Double, ByVal LCDAdj As Short, ByVal NCDAdj As Short, ByVal BndSecLCD As Date, ByVal BndSecNCD As Date, ByVal MaturityDate4NCD As Date, ByVal qBondType As String, ByVal SpecialValuation As Boolean, ByVal CreditScore As Double, ByVal BndCustodian As String, ByVal SecuredFlag As Short, ByVal ForeignStock As Short, ByVal CallableDate As Date, ByVal BndTypeDesc As String, ByVal Term As Short, ByVal _Class As Short, ByVal PayCoupon As Short, ByVal qInvType As String) As pvLorvoVexPositionMstHstGetBNDHoldingRow
                ' NewRow gives a detached row filled with column defaults. The cast expects it to
                ' be the typed row class, and a plain DataRow would make the cast throw.
                Dim rowpvLorvoVexPositionMstHstGetBNDHoldingRow As pvLorvoVexPositionMstHstGetBNDHoldingRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetBNDHoldingRow)
                ' The values go into ItemArray by position, so this list must follow the table's
                ' column order exactly, the same order InitVars uses. Adding, removing or
                ' reordering a parameter without matching the columns shifts every later value
                ' into the wrong column. A value that can't be converted to its column's type
                ' throws. A list longer than the column count throws ArgumentException.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, KeyInDate, KeyInBy, qBndLink, ISINCode, qAssetClass, StockName, Description, qIssuerCode, IssuedSize, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, BndSecqRank, RatingAgency, SingleIssue, Frequency, Coupon, BndSecMaturityDate, ExcelBasis, HolBasis, Spread, LCDAdj, NCDAdj, BndSecLCD, BndSecNCD, MaturityDate4NCD, qBondType, SpecialValuation, CreditScore, BndCustodian, SecuredFlag, ForeignStock, CallableDate, BndTypeDesc, Term, [_Class], PayCoupon, qInvType}
                ' Every parameter except the strings is a value type, so this overload always
                ' supplies a value for those columns. A column that must hold DBNull has to be set
                ' on a row added through the other overload.
                rowpvLorvoVexPositionMstHstGetBNDHoldingRow.ItemArray = columnValuesArray
                ' The row joins the table only here. Column and key constraints are checked at
                ' this point, so a duplicate key or a disallowed null throws and the row is not
                ' added.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetBNDHoldingRow)
                ' The returned object is the very row now in Rows. The caller can keep setting its
                ' fields or call Delete on it without finding it again.
                Return rowpvLorvoVexPositionMstHstGetBNDHoldingRow
            End Function
            
            ''' <summary>
            ''' For example, a call with 1, d and "X" builds the key array {1, d, "X"}. A row
            ''' matches only if all three of its key values are equal to these. A HistoryDate that
            ''' differs from d only in its time of day does not match. The comparison of qMasterID
            ''' follows the table's CaseSensitive setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstGetBNDHoldingRow
                ' DataRowCollection.Find matches these three values against the primary key in key
                ' order. The key must therefore be qMasterFlag, HistoryDate and qMasterID in that
                ' order. It returns Nothing when no row matches. It throws
                ' MissingPrimaryKeyException if the table has no primary key.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstGetBNDHoldingRow)
            End Function
            
            ''' <summary>
            ''' The return type is DataTable because this overrides the base method. Callers who
            ''' want the typed column properties must cast the result back to this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The cast succeeds because the base Clone builds the new table through
                ' CreateInstance below, which returns this class.
                Dim cln As pvLorvoVexPositionMstHstGetBNDHoldingDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetBNDHoldingDataTable)
                ' MyBase.Clone copies the schema without any rows. InitVars then points the typed
                ' column fields at the clone's own columns, looked up by name. This keeps the
                ' clone's column properties from returning this table's columns.
                cln.InitVars
                ' The clone has no rows and does not belong to any DataSet. Rows have to be added
                ' or imported into it separately.
                Return cln
            End Function
            
            ''' <summary>
            ''' A class derived from this table that does not override CreateInstance again would
            ''' get this base type back from Clone. The cast in its own Clone would then fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy create the new table through this method. The cast to
                ' the typed table in Clone relies on it returning this class.
                Return New pvLorvoVexPositionMstHstGetBNDHoldingDataTable()
            End Function
            
            ''' <summary>
            ''' Because InitVars is Friend, only code in this assembly can call it. It has to run
            ''' after Columns holds its final set of columns, and again on any table that got its
            ''' columns some other way, as Clone shows. Otherwise the column properties keep
            ''' returning whatever the fields held before.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. A name not found in Columns yields Nothing, and
                ' the matching Column property then returns Nothing rather than failing here. A
                ' renamed column must be renamed in this method too.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                ' HistoryDate and qMasterID, together with qMasterFlag just above, are the three
                ' values that FindByqMasterFlagHistoryDateqMasterID hands to Rows.Find.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                ' qMasterID is the only String among the three key parts. Its matching is
                ' therefore the only one affected by the table's CaseSensitive setting.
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
                ' ExchgRate is passed to the full add overload as a Double, while CostSC, CostFC
                ' and the market value amounts near it are Decimal.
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
                ' LCD and NCD are found under their own names here. The BndSec versions further
                ' down have separate fields, so using one in place of the other returns a
                ' different, valid column without an error.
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
                ' Coupon is looked up here, while PayCoupon is looked up near the end. Each has
                ' its own field and property, and neither lookup depends on the other.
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
                ' This lookup only finds the column by name. The column's data type, which
                ' SpecialValuation values must convert to, comes from the column definition
                ' itself.
                Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
                Me.columnCreditScore = MyBase.Columns("CreditScore")
                Me.columnBndCustodian = MyBase.Columns("BndCustodian")
                Me.columnSecuredFlag = MyBase.Columns("SecuredFlag")
                Me.columnForeignStock = MyBase.Columns("ForeignStock")
                Me.columnCallableDate = MyBase.Columns("CallableDate")
                Me.columnBndTypeDesc = MyBase.Columns("BndTypeDesc")
                ' Term is the last lookup before the renamed Class column, matching the order of
                ' its parameter in the full add overload.
                Me.columnTerm = MyBase.Columns("Term")
                ' The column name is "Class", while the matching parameter of the adding overload
                ' is "_Class" because Class is a reserved word. The two names must stay paired.
                Me.columnClass = MyBase.Columns("Class")
                ' PayCoupon is set after Class. A failed Class lookup leaves columnClass as
                ' Nothing and does not stop the lines that follow.
                Me.columnPayCoupon = MyBase.Columns("PayCoupon")
                ' qInvType is the last of the 99 lookups, matching the last of the 99 values in
                ' the full add overload. A new column needs a line here, a field, a property and a
                ' parameter in the right position.
                Me.columnqInvType = MyBase.Columns("qInvType")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
