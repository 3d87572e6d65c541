' Defines part of a typed DataTable nested in the DsProGenBo DataSet, giving strongly typed access
' to one wide result row shape of holdings, dates, values, ledger fields and security attributes.
' InitVars looks each column up by name and caches it in a field. The column accessors, the Add
' helper's positional value array and Clone all depend on that cache. Rows come in either as
' prebuilt typed rows or as one long list of typed arguments, which are packed in column order and
' appended to Rows. Count and the default indexer read straight from the underlying Rows
' collection.
Namespace RS_Transaction
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet

        Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
            Inherits System.Data.TypedTableBase(Of spGetMissOutMaturedCshHoldingToGenerateMaturityRow)

            ''' <summary>
            ''' Each column accessor returns the field that InitVars cached, not a fresh lookup by
            ''' name. If a column with that name was absent when InitVars ran, the string lookup on
            ''' Columns left the field Nothing, and the accessor returns Nothing rather than
            ''' throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property qBndLinkColumn() As System.Data.DataColumn
                Get
                    ' qBndLink is one of four adjacent link columns: qEqtLink, qBndLink, qCshLink
                    ' and qDerLink. They all take String values, so getting their order wrong in
                    ' the Add array would store values in the wrong column without any type error.
                    Return Me.columnqBndLink
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property qCshLinkColumn() As System.Data.DataColumn
                Get
                    ' qCshLink is a different column from qCshLink1 further down. Each is bound by
                    ' its own exact name in InitVars and takes its own position in the Add value
                    ' array.
                    Return Me.columnqCshLink
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property qDerLinkColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqDerLink
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property ISINCodeColumn() As System.Data.DataColumn
                Get
                    ' Like every accessor here, this returns the cached column object, which
                    ' callers can use for typed indexing such as row(table.ISINCodeColumn). This
                    ' avoids a name lookup on every access.
                    Return Me.columnISINCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property qAssetClassColumn() As System.Data.DataColumn
                Get
                    ' The column field is only as current as the last InitVars call. A cloned
                    ' table gets its own binding because Clone calls InitVars on the copy.
                    Return Me.columnqAssetClass
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property StockNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property Expr2Column() As System.Data.DataColumn
                Get
                    ' Expr2 is bound by the literal name "Expr2". A change to the result's column
                    ' name must be matched in InitVars, or this accessor returns Nothing.
                    Return Me.columnExpr2
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property IssuedSizeColumn() As System.Data.DataColumn
                Get
                    ' In the long Add overload IssuedSize is passed as Double. Whatever reaches
                    ' the column is converted to the column's declared type when ItemArray is
                    ' assigned.
                    Return Me.columnIssuedSize
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property qIssuerCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property qKLSESectorColumn() As System.Data.DataColumn
                Get
                    ' qKLSESector is passed as Short in the long Add overload, not as String.
                    Return Me.columnqKLSESector
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property Expr3Column() As System.Data.DataColumn
                Get
                    ' Expr3 is passed as Short in the long Add overload, unlike Expr2, which is a
                    ' String. The two columns must not be swapped in the value array.
                    Return Me.columnExpr3
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property qAssetAccTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property StockCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property qCountryIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property InactiveColumn() As System.Data.DataColumn
                Get
                    ' Inactive is passed to the long Add overload as a Short, not a Boolean. Any
                    ' flag meaning carried in that number is set by callers, not by this table.
                    Return Me.columnInactive
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property StockCycleColumn() As System.Data.DataColumn
                Get
                    ' StockCycle is passed as Integer in the long Add overload, as is CloseCycle
                    ' earlier in the list. They are separate columns with separate positions.
                    Return Me.columnStockCycle
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property LowCostMVColumn() As System.Data.DataColumn
                Get
                    ' LowCostMV is passed as Integer in the long Add overload, even though many of
                    ' the value columns near it take Decimal.
                    Return Me.columnLowCostMV
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property ListedFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property IslamicFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property SecKeyInDateColumn() As System.Data.DataColumn
                Get
                    ' SecKeyInDate and SecKeyInBy are separate from KeyInDate and KeyInBy earlier
                    ' in the list. Each pair has its own columns and its own positions in the
                    ' value array.
                    Return Me.columnSecKeyInDate
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property SecKeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSecKeyInBy
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property qCshLink1Column() As System.Data.DataColumn
                Get
                    ' qCshLink1 is bound by its own name and sits after SecKeyInBy in the Add
                    ' value order, far from qCshLink.
                    Return Me.columnqCshLink1
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property qCPCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property qCshTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCshType
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property ForeignBnkColumn() As System.Data.DataColumn
                Get
                    ' ForeignBnk is passed as Short in the long Add overload.
                    Return Me.columnForeignBnk
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property BasisColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBasis
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public ReadOnly Property CshMstAccruedValuationColumn() As System.Data.DataColumn
                Get
                    ' CshMstAccruedValuation is the last column bound by InitVars and the last
                    ' element of the Add value array. Any column added after it must be appended
                    ' in both places in the same order.
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
             System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count reads Rows.Count directly. Rows marked Deleted but not yet accepted
                    ' stay in the Rows collection, so they are still counted here.
                    Return Me.Rows.Count
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
                Get
                    ' The indexer casts Rows(index) to the typed row. An index below zero or at or
                    ' beyond Count makes the Rows collection throw IndexOutOfRangeException before
                    ' the cast runs.
                    Return CType(Me.Rows(index), spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
                End Get
            End Property

            ''' <summary>
            ''' This event and the three below are declared with the table's own typed handler
            ''' delegate. Nothing shown in this part of the class raises them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public Event spGetMissOutMaturedCshHoldingToGenerateMaturityRowChanging As spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public Event spGetMissOutMaturedCshHoldingToGenerateMaturityRowChanged As spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public Event spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeleting As spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public Event spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeleted As spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEventHandler

            ''' <summary>
            ''' This overload appends a row the caller has already built, typically through NewRow
            ''' and typed property setters. That route lets individual columns stay unset, which the
            ''' long overload cannot do.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public Overloads Sub AddspGetMissOutMaturedCshHoldingToGenerateMaturityRow(ByVal row As spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
                ' Rows.Add throws ArgumentException if the row already belongs to this table or
                ' belongs to another table. Row-level constraints on the table are checked here as
                ' well.
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' The long overload takes one argument per column and can only be used when every
            ''' column has a value. Its Date, Decimal, Double and numeric parameters are value
            ''' types, so they cannot carry DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public Overloads Function AddspGetMissOutMaturedCshHoldingToGenerateMaturityRow( _
                        ByVal qMasterFlag As Integer, _
                        ByVal HistoryDate As Date, _
                        ByVal qMasterID As String, _
                        ByVal qProductType As String, _
                        ByVal PurchaseDate As Date, _
                        ByVal MarketValueDate As Date, _
                        ByVal MaturityDate As Date, _
                        ByVal qFundCode As String, _
                        ByVal qStockCode As String, _
                        ByVal ParcelID As String, _
                        ByVal UnitFaceValue As Decimal, _
                        ByVal CostSC As Decimal, _
                        ByVal CostFC As Decimal, _
                        ByVal DevCostFC As Decimal, _
                        ByVal Status As String, _
                        ByVal BookValue As Decimal, _
                        ByVal BookValue1Int As Decimal, _
                        ByVal MarketValueSC As Decimal, _
                        ByVal MarketValueFC As Decimal, _
                        ByVal RefMarketValueFC As Decimal, _
                        ByVal LastMarketValue As Decimal, _
                        ByVal ExchgRate As Double, _
                        ByVal UnrealisedGainsStock As Decimal, _
                        ByVal DRGainsStock As String, _
                        ByVal CRGainsStock As String, _
                        ByVal UnrealisedGainsExchg As Decimal, _
                        ByVal DRGainsExchg As String, _
                        ByVal CRGainsExchg As String, _
                        ByVal ValGains As Decimal, _
                        ByVal CheckValReturn As Double, _
                        ByVal Ratio As Double, _
                        ByVal PriceCurr As Double, _
                        ByVal PurchaseYTM As Double, _
                        ByVal ValueYTM As Double, _
                        ByVal AccruedInterest As Decimal, _
                        ByVal DRAccruedInt As String, _
                        ByVal CRAccruedInt As String, _
                        ByVal AmortAccreation As Decimal, _
                        ByVal DRAmortAccre As String, _
                        ByVal CRAmortAccre As String, _
                        ByVal Diminution As Decimal, _
                        ByVal DRDiminution As String, _
                        ByVal CRDiminution As String, _
                        ByVal qBankAccNo As String, _
                        ByVal qIntSector As Short, _
                        ByVal qRank As Double, _
                        ByVal Board As String, _
                        ByVal CloseCycle As Integer, _
                        ByVal LCD As Date, _
                        ByVal NCD As Date, _
                        ByVal BndCalc_c As Double, _
                        ByVal ExFaceValue As Decimal, _
                        ByVal ExPreAcq As Decimal, _
                        ByVal ExPreAcqSC As Decimal, _
                        ByVal PreAcqSC As Decimal, _
                        ByVal TestValue As Decimal, _
                        ByVal vaHedgeTagKey As String, _
                        ByVal iMultiEvtFlag As Integer, _
                        ByVal fPriceMultiple As Double, _
                        ByVal fRefPrice As Double, _
                        ByVal iDelta As Short, _
                        ByVal KeyInDate As Date, _
                        ByVal KeyInBy As String, _
                        ByVal Expr1 As String, _
                        ByVal qEqtLink As String, _
                        ByVal qBndLink As String, _
                        ByVal qCshLink As String, _
                        ByVal qDerLink As String, _
                        ByVal ISINCode As String, _
                        ByVal qAssetClass As String, _
                        ByVal StockName As String, _
                        ByVal Description As String, _
                        ByVal Expr2 As String, _
                        ByVal IssuedSize As Double, _
                        ByVal qIssuerCode As String, _
                        ByVal qKLSESector As Short, _
                        ByVal Expr3 As Short, _
                        ByVal qAssetAccType As String, _
                        ByVal StockCurrency As String, _
                        ByVal qCountryID As String, _
                        ByVal Inactive As Short, _
                        ByVal StockCycle As Integer, _
                        ByVal LowCostMV As Integer, _
                        ByVal ListedFlag As Short, _
                        ByVal IslamicFlag As Short, _
                        ByVal SecKeyInDate As Date, _
                        ByVal SecKeyInBy As String, _
                        ByVal qCshLink1 As String, _
                        ByVal qCPCode As String, _
                        ByVal qCshType As String, _
                        ByVal ForeignBnk As Short, _
                        ByVal Basis As Integer, _
                        ByVal CshMstAccruedValuation As Integer) As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
                ' NewRow gives a detached row with this table's schema. The CType assumes the
                ' table produces its typed row class; otherwise an InvalidCastException is raised
                ' here.
                Dim rowspGetMissOutMaturedCshHoldingToGenerateMaturityRow As spGetMissOutMaturedCshHoldingToGenerateMaturityRow = CType(Me.NewRow, spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
                ' The array order must match the table's column ordinals exactly, because
                ' ItemArray assigns by position, not by name. For example, qMasterFlag goes to
                ' column 0 and HistoryDate to column 1, and CshMstAccruedValuation fills the last
                ' slot.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Expr1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, StockName, Description, Expr2, IssuedSize, qIssuerCode, qKLSESector, Expr3, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, SecKeyInDate, SecKeyInBy, qCshLink1, qCPCode, qCshType, ForeignBnk, Basis, CshMstAccruedValuation}
                ' Assigning ItemArray converts each element to its column's type. An element that
                ' cannot be converted, or an array longer than the column count, makes the
                ' assignment throw before the row is added.
                rowspGetMissOutMaturedCshHoldingToGenerateMaturityRow.ItemArray = columnValuesArray
                ' The row is added only after every value is in place, so a failed conversion
                ' above leaves the table unchanged.
                Me.Rows.Add(rowspGetMissOutMaturedCshHoldingToGenerateMaturityRow)
                ' The returned row is the one now attached to the table, so later edits through it
                ' change the table's data directly.
                Return rowspGetMissOutMaturedCshHoldingToGenerateMaturityRow
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Public Overrides Function Clone() As System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies the schema but
                ' not the rows. The cast back to this table type works because CreateInstance
                ' returns this class.
                Dim cln As spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable = CType(MyBase.Clone, spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable)
                ' InitVars rebinds the clone's cached column fields to the clone's own Columns
                ' collection. Without this step, the clone's typed column accessors would not be
                ' bound to its own columns.
                cln.InitVars()
                Return cln
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Returning this exact type lets the base Clone and other copying paths produce a
                ' table that the typed casts in Clone can accept.
                Return New spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable()
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
            Friend Sub InitVars()
                ' InitVars caches each column by its exact name. A name missing from Columns gives
                ' Nothing for that field rather than an error, so a schema mismatch only shows up
                ' later as a Nothing column reference.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                ' The three date columns PurchaseDate, MarketValueDate and MaturityDate are bound
                ' in the same order as they appear in the Add value array.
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
                ' ExchgRate is bound among the Decimal value columns, but the long Add overload
                ' passes it as Double.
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
                ' LCD and NCD are bound by those literal names and are passed as Date values in
                ' the long Add overload.
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
                Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
                Me.columnTestValue = MyBase.Columns("TestValue")
                Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
                Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columniDelta = MyBase.Columns("iDelta")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' Expr1, Expr2 and Expr3 are separate columns, each bound by its own literal name,
                ' and they must stay distinct in both this list and the Add array.
                Me.columnExpr1 = MyBase.Columns("Expr1")
                Me.columnqEqtLink = MyBase.Columns("qEqtLink")
                Me.columnqBndLink = MyBase.Columns("qBndLink")
                Me.columnqCshLink = MyBase.Columns("qCshLink")
                Me.columnqDerLink = MyBase.Columns("qDerLink")
                Me.columnISINCode = MyBase.Columns("ISINCode")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnExpr2 = MyBase.Columns("Expr2")
                Me.columnIssuedSize = MyBase.Columns("IssuedSize")
                Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
                Me.columnqKLSESector = MyBase.Columns("qKLSESector")
                Me.columnExpr3 = MyBase.Columns("Expr3")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnStockCycle = MyBase.Columns("StockCycle")
                Me.columnLowCostMV = MyBase.Columns("LowCostMV")
                Me.columnListedFlag = MyBase.Columns("ListedFlag")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                Me.columnSecKeyInDate = MyBase.Columns("SecKeyInDate")
                Me.columnSecKeyInBy = MyBase.Columns("SecKeyInBy")
                ' qCshLink1 is bound separately from qCshLink, which was bound above. Both fields
                ' must be kept, since each accessor reads its own.
                Me.columnqCshLink1 = MyBase.Columns("qCshLink1")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqCshType = MyBase.Columns("qCshType")
                Me.columnForeignBnk = MyBase.Columns("ForeignBnk")
                Me.columnBasis = MyBase.Columns("Basis")
                ' This last binding matches the last Add array element. Keeping these two lists
                ' aligned keeps the typed accessors and positional inserts pointing at the same
                ' columns.
                Me.columnCshMstAccruedValuation = MyBase.Columns("CshMstAccruedValuation")
            End Sub

        End Class

    End Class

End Namespace
