Imports System.ComponentModel

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
            Inherits TypedTableBase(Of spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
            
            ''' <summary>
            ''' Each column property returns the field that InitVars bound, not a fresh lookup. It
            ''' reflects the Columns collection as it was at the last InitVars call.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    ' qBndLink is at position 65 of the value array in the long Add overload,
                    ' between qEqtLink and qCshLink. The property returns whatever column InitVars
                    ' bound under that name, or Nothing if no column had that name.
                    Return Me.columnqBndLink
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCode lets the debugger step over this getter when Just My Code is on,
            ''' so stepping into a column property returns straight to the caller. The same holds
            ''' for every member here that carries that attribute.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    ' qCshLink is at position 66 and is passed as a String by the Add overload. It
                    ' is a different column from qCshLink1, and only the name given to Columns in
                    ' InitVars ties this field to it.
                    Return Me.columnqCshLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    ' qDerLink is at position 67. It closes the run of four link columns that
                    ' starts with qEqtLink at 64, and the Add overload passes all four as String
                    ' values.
                    Return Me.columnqDerLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' ISINCode is at position 68. If this property returns Nothing and is used to
                    ' index a row, DataRow throws ArgumentNullException, so a missing column shows
                    ' up at that point rather than when the table is loaded.
                    Return Me.columnISINCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    ' qAssetClass is at position 69 and is passed as a String, so this class
                    ' applies no range or format check to it before ItemArray converts it.
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    ' Description is at position 71 and StockName at 70. Both are String
                    ' parameters, so passing them to the Add overload in swapped order raises no
                    ' error.
                    Return Me.columnDescription
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr2Column() As DataColumn
                Get
                    ' Expr2 (position 72, String) and Expr3 (position 76, Short) are separate
                    ' columns from Expr1 (position 63, String). Match them to values by their
                    ' position in the Add overload, not by the digit in the name.
                    Return Me.columnExpr2
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    ' IssuedSize is at position 73 and is the only Double from position 64 to 92
                    ' of the Add overload. A Decimal passed for it is widened to Double first,
                    ' which can lose precision.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    ' qKLSESector is at position 75 and is passed as a Short. An Integer outside
                    ' -32768 to 32767 throws OverflowException when it is converted for this
                    ' parameter, before any row is built.
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr3Column() As DataColumn
                Get
                    Return Me.columnExpr3
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    ' qAssetAccType, StockCurrency and qCountryID fill positions 77 to 79 and are
                    ' all String parameters. A call can swap any of the three without a conversion
                    ' error.
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    ' Inactive is at position 80 and is passed by the Add overload as a Short, not
                    ' a Boolean. ListedFlag (83) and IslamicFlag (84) are passed the same way.
                    Return Me.columnInactive
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    ' StockCycle and LowCostMV (positions 81 and 82) are Integer parameters, as
                    ' are Basis and CshMstAccruedValuation at 91 and 92.
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecKeyInDateColumn() As DataColumn
                Get
                    ' SecKeyInDate (85) and SecKeyInBy (86) are separate columns from KeyInDate
                    ' (61) and KeyInBy (62). The Add overload fills both pairs independently.
                    Return Me.columnSecKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecKeyInByColumn() As DataColumn
                Get
                    Return Me.columnSecKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLink1Column() As DataColumn
                Get
                    ' This is a separate column from qCshLink. It sits at index 87 of the row
                    ' values, while qCshLink is at index 66. Both take strings, so swapping them
                    ' in the value array would not raise an error.
                    Return Me.columnqCshLink1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    ' qCPCode (88) and qCshType (89) are String parameters that come straight
                    ' after qCshLink1 in the value order.
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTypeColumn() As DataColumn
                Get
                    Return Me.columnqCshType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignBnkColumn() As DataColumn
                Get
                    ' ForeignBnk is at position 90 and is passed as a Short. Basis follows it at
                    ' 91 as an Integer.
                    Return Me.columnForeignBnk
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BasisColumn() As DataColumn
                Get
                    Return Me.columnBasis
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshMstAccruedValuationColumn() As DataColumn
                Get
                    ' CshMstAccruedValuation is the last column in the value order, at position
                    ' 92, and is passed as an Integer.
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' A loop from 0 to Count - 1 over Item visits every entry in Rows, including rows
            ''' marked Deleted. Reading the current values of such a row throws
            ''' DeletedRowInaccessibleException, so check RowState first.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                    ' it can exceed the number of live rows. Browsable(False) keeps this property
                    ' out of property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Item is the default property, so table(0) is enough to get the first row, already
            ''' cast to the typed row class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
                Get
                    ' Rows(index) throws IndexOutOfRangeException for any index outside 0 to Count
                    ' - 1. The cast assumes every row is the typed row class; a plain DataRow here
                    ' would throw InvalidCastException.
                    Return CType(Me.Rows(index),spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four row events are declared with the same handler delegate type, so one method
            ''' with that signature can be attached to any of them with AddHandler.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetMissOutMaturedCshHoldingToGenerateMaturityRowChanging As spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetMissOutMaturedCshHoldingToGenerateMaturityRowChanged As spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeleting As spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeleted As spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' Unlike the long overload, this one returns nothing, because the caller already holds
            ''' the row it passes in. After the call, that same object is a member of Rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetMissOutMaturedCshHoldingToGenerateMaturityRow(ByVal row As spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
                ' The row must belong to this table and must not already be in a Rows collection.
                ' Otherwise DataRowCollection.Add throws ArgumentException. If a constraint
                ' rejects the row, Add throws and the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Visual Basic callers can pass these 93 arguments by name, as in qStockCode:=code,
            ''' which keeps each value on its intended parameter. The parameter's place in the array
            ''' below still decides which column the value reaches.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetMissOutMaturedCshHoldingToGenerateMaturityRow( _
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
                        ByVal vaHedgeTagKey As String,  _
                        ByVal iMultiEvtFlag As Integer,  _
                        ByVal fPriceMultiple As Double,  _
                        ByVal fRefPrice As Double,  _
                        ByVal iDelta As Short,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal Expr1 As String,  _
                        ByVal qEqtLink As String,  _
                        ByVal qBndLink As String,  _
                        ByVal qCshLink As String,  _
                        ByVal qDerLink As String,  _
                        ByVal ISINCode As String,  _
                        ByVal qAssetClass As String,  _
                        ByVal StockName As String,  _
                        ByVal Description As String,  _
                        ByVal Expr2 As String,  _
                        ByVal IssuedSize As Double,  _
                        ByVal qIssuerCode As String,  _
                        ByVal qKLSESector As Short,  _
                        ByVal Expr3 As Short,  _
                        ByVal qAssetAccType As String,  _
                        ByVal StockCurrency As String,  _
                        ByVal qCountryID As String,  _
                        ByVal Inactive As Short,  _
                        ByVal StockCycle As Integer,  _
                        ByVal LowCostMV As Integer,  _
                        ByVal ListedFlag As Short,  _
                        ByVal IslamicFlag As Short,  _
                        ByVal SecKeyInDate As Date,  _
                        ByVal SecKeyInBy As String,  _
                        ByVal qCshLink1 As String,  _
                        ByVal qCPCode As String,  _
                        ByVal qCshType As String,  _
                        ByVal ForeignBnk As Short,  _
                        ByVal Basis As Integer,  _
                        ByVal CshMstAccruedValuation As Integer) As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
                ' NewRow returns a row with this table's schema that stays detached until Rows.Add
                ' below. If filling it fails, the table is left unchanged.
                Dim rowspGetMissOutMaturedCshHoldingToGenerateMaturityRow As spGetMissOutMaturedCshHoldingToGenerateMaturityRow = CType(Me.NewRow,spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
                ' Values are matched to columns by position, not by name, so this array must
                ' follow the table's column order exactly. There are 93 values: index 0 is
                ' qMasterFlag and index 92 is CshMstAccruedValuation, in the same order InitVars
                ' reads them. If a column is added or moved in the schema, every later value
                ' shifts. For example, a new column at position 4 would receive PurchaseDate.
                ' Every date and number parameter is a value type, so this overload can never
                ' store DBNull: passing Nothing gives Date.MinValue or 0. Rows that need null
                ' columns should be built with NewRow, filled, and added through the one-row
                ' overload.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Expr1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, StockName, Description, Expr2, IssuedSize, qIssuerCode, qKLSESector, Expr3, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, SecKeyInDate, SecKeyInBy, qCshLink1, qCPCode, qCshType, ForeignBnk, Basis, CshMstAccruedValuation}
                ' ItemArray converts each boxed value to its column's DataType. A value that
                ' cannot be converted, or an array longer than the column count, throws
                ' ArgumentException before the row is added.
                rowspGetMissOutMaturedCshHoldingToGenerateMaturityRow.ItemArray = columnValuesArray
                ' Rows.Add checks the table's constraints. If it throws, the row stays detached
                ' and no row is returned.
                Me.Rows.Add(rowspGetMissOutMaturedCshHoldingToGenerateMaturityRow)
                ' The returned row is the object now held in Rows, so later edits through it
                ' change the table directly. Its RowState stays Added until AcceptChanges runs.
                Return rowspGetMissOutMaturedCshHoldingToGenerateMaturityRow
            End Function
            
            ''' <summary>
            ''' Clone is declared As DataTable to match the base signature, so callers cast the
            ''' result to this class to reach the typed column properties and Item.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema and constraints but no rows, and builds the
                ' copy through CreateInstance. The copy gets its own column objects, so its typed
                ' column fields have to be re-bound by name in InitVars. Without that step, the
                ' clone's column properties would not refer to the clone's own columns.
                Dim cln As spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable = CType(MyBase.Clone,spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable)
                ' InitVars is Friend, so this call compiles only inside the same assembly. It
                ' rebinds cln's fields and leaves this table's own fields pointing at this table's
                ' columns.
                cln.InitVars
                ' For example, cloning a table that holds 10 rows returns a copy whose Count is 0
                ' and whose ISINCodeColumn is the copy's own column. Adding a row to the copy
                ' leaves the source at 10.
                Return cln
            End Function
            
            ''' <summary>
            ''' Each call returns a new object, so the clone and its source are separate tables that
            ''' can be filled independently.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone calls this to create the copy. Returning this typed class is what
                ' lets the CType in Clone succeed; a plain DataTable would make that cast throw.
                Return New spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable()
            End Function
            
            ''' <summary>
            ''' Friend scope keeps InitVars callable from this assembly only, and Clone is the
            ''' caller shown here. It reads Columns and assigns fields, and it changes no rows or
            ''' column definitions.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds each field to the column with the same name. Columns(name) returns Nothing
                ' when no such column exists, so a renamed or absent column makes its property
                ' return Nothing. The failure then shows up only later, when that property is
                ' used. This must run again whenever the Columns collection holds new column
                ' objects, as it does after Clone.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                ' These lookups are by name, so the order of the assignments has no effect on
                ' which column a field gets. HistoryDate, for example, is bound by its name, not
                ' by its position 1 in the Add array.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                ' qMasterID and qProductType (positions 2 and 3) are String parameters.
                ' qMasterFlag before them is an Integer and HistoryDate is a Date, so the first
                ' four slots mix three types.
                Me.columnqProductType = MyBase.Columns("qProductType")
                ' PurchaseDate, MarketValueDate and MaturityDate (positions 4 to 6) are three
                ' adjacent Date parameters. A call that passes them in the wrong order still
                ' converts and adds the row.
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
                ' BookValue and BookValue1Int share a prefix but are looked up by their full
                ' names, so each field binds to its own column, at position 15 or 16.
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                ' Each DR and CR pair follows its amount. DRGainsStock and CRGainsStock sit at 23
                ' and 24, after UnrealisedGainsStock at 22. The Exchg, AccruedInt, AmortAccre and
                ' Diminution sets repeat that pattern up to position 42.
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                ' ValGains (28) is Decimal, while CheckValReturn, Ratio, PriceCurr, PurchaseYTM
                ' and ValueYTM (29 to 33) are Doubles, so the Add overload switches numeric type
                ' within these six slots.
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
                ' qIntSector is one of eight Short parameters in the Add overload, along with
                ' iDelta, qKLSESector, Expr3, Inactive, ListedFlag, IslamicFlag and ForeignBnk.
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                ' The string BndCalc_c, underscore included, must match the schema's column name
                ' exactly, or the field is left as Nothing.
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
                ' ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC and TestValue (51 to 55) are all
                ' Decimal parameters. ExPreAcqSC and PreAcqSC differ only by a prefix and are
                ' bound separately.
                Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
                Me.columnTestValue = MyBase.Columns("TestValue")
                Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
                ' iMultiEvtFlag (57) is an Integer, fPriceMultiple and fRefPrice (58, 59) are
                ' Doubles, and iDelta (60) is a Short in the Add overload.
                Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columniDelta = MyBase.Columns("iDelta")
                ' KeyInDate and KeyInBy (61, 62) are bound separately from SecKeyInDate and
                ' SecKeyInBy (85, 86), so setting one pair never sets the other.
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' Expr1 is at position 63 and is passed as a String. Its neighbours KeyInBy and
                ' qEqtLink are Strings too, so a value placed one slot off here passes type
                ' conversion unnoticed.
                Me.columnExpr1 = MyBase.Columns("Expr1")
                Me.columnqEqtLink = MyBase.Columns("qEqtLink")
                Me.columnqBndLink = MyBase.Columns("qBndLink")
                ' If this string and the one for qCshLink1 named the same column, both fields
                ' would refer to that column with no error, because a lookup fails only by
                ' returning Nothing.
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
                Me.columnqCshLink1 = MyBase.Columns("qCshLink1")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqCshType = MyBase.Columns("qCshType")
                Me.columnForeignBnk = MyBase.Columns("ForeignBnk")
                Me.columnBasis = MyBase.Columns("Basis")
                ' CshMstAccruedValuation is the last binding and the last array value. A column
                ' placed after it in the schema would have no field, property or Add parameter
                ' here, so it could be reached only through the base Columns collection.
                Me.columnCshMstAccruedValuation = MyBase.Columns("CshMstAccruedValuation")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
