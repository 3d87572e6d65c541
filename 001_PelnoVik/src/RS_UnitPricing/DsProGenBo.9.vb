' Defines a typed DataTable inside the DsProGenBo dataset whose 73 columns are each cached in a
' private field, along with typed access to its rows. InitVars fills every column field by looking
' the column up by name in the table's own Columns collection. The read-only column properties
' just hand back those cached fields, so they are only meaningful after InitVars has run against
' the current column set. The row-adding function packs 73 positional arguments into one values
' array and attaches the resulting row. Clone copies the schema through CreateInstance and then
' reruns InitVars, so the copy's fields refer to the copy's own columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectBndSPMatDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectBndSPMatRow)
            
            ''' <summary>
            ''' Each column field caches a DataColumn taken from this table's Columns collection, so
            ''' code can reach a column without a string lookup on every access. InitVars assigns
            ''' all of them by name. A field stays Nothing until InitVars runs, and also afterwards
            ''' if no column in the table carries the matching name.
            ''' </summary>
            Private columnqMasterFlag As System.Data.DataColumn
            
            ''' <summary>
            ''' The fields are declared in the same order as the values array built in the
            ''' row-adding function, where HistoryDate is the second entry. ItemArray places values
            ''' by column index rather than by name, so HistoryDate lands in Columns(1) only if the
            ''' table's column order matches this order.
            ''' </summary>
            Private columnHistoryDate As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnqProductType As System.Data.DataColumn
            
            Private columnPurchaseDate As System.Data.DataColumn
            
            Private columnMarketValueDate As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnParcelID As System.Data.DataColumn
            
            ''' <summary>
            ''' The row-adding function takes UnitFaceValue, the cost and book value fields and most
            ''' amount fields as Decimal. It takes ratios, yields, PriceCurr and ExchgRate as
            ''' Double. In VB, combining a Decimal with a Double, for example MarketValueFC times
            ''' ExchgRate, produces a Double.
            ''' </summary>
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnCostSC As System.Data.DataColumn
            
            Private columnCostFC As System.Data.DataColumn
            
            Private columnDevCostFC As System.Data.DataColumn
            
            Private columnStatus As System.Data.DataColumn
            
            Private columnBookValue As System.Data.DataColumn
            
            Private columnBookValue1Int As System.Data.DataColumn
            
            Private columnMarketValueSC As System.Data.DataColumn
            
            Private columnMarketValueFC As System.Data.DataColumn
            
            Private columnRefMarketValueFC As System.Data.DataColumn
            
            Private columnLastMarketValue As System.Data.DataColumn
            
            ''' <summary>
            ''' ExchgRate is supplied as a Double at index 21 of the values array. It is the 22nd
            ''' argument, counting from qMasterFlag at 0.
            ''' </summary>
            Private columnExchgRate As System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As System.Data.DataColumn
            
            ''' <summary>
            ''' DRGainsStock and CRGainsStock are passed as String next to the Decimal
            ''' UnrealisedGainsStock. The same pattern of one Decimal amount followed by a DR string
            ''' and a CR string repeats for the exchange gains, AccruedInterest, AmortAccreation and
            ''' Diminution fields.
            ''' </summary>
            Private columnDRGainsStock As System.Data.DataColumn
            
            Private columnCRGainsStock As System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As System.Data.DataColumn
            
            Private columnDRGainsExchg As System.Data.DataColumn
            
            Private columnCRGainsExchg As System.Data.DataColumn
            
            Private columnTIncome As System.Data.DataColumn
            
            Private columnTRealisedGain As System.Data.DataColumn
            
            Private columnTRealisedGainFX As System.Data.DataColumn
            
            Private columnTUnrealisedGainsStock As System.Data.DataColumn
            
            Private columnTUnrealisedGainsExchg As System.Data.DataColumn
            
            Private columnValGains As System.Data.DataColumn
            
            Private columnCheckValReturn As System.Data.DataColumn
            
            Private columnRatio As System.Data.DataColumn
            
            Private columnPriceCurr As System.Data.DataColumn
            
            Private columnPurchaseYTM As System.Data.DataColumn
            
            Private columnValueYTM As System.Data.DataColumn
            
            Private columnAccruedInterest As System.Data.DataColumn
            
            Private columnDRAccruedInt As System.Data.DataColumn
            
            Private columnCRAccruedInt As System.Data.DataColumn
            
            Private columnAmortAccreation As System.Data.DataColumn
            
            Private columnDRAmortAccre As System.Data.DataColumn
            
            Private columnCRAmortAccre As System.Data.DataColumn
            
            Private columnDiminution As System.Data.DataColumn
            
            Private columnDRDiminution As System.Data.DataColumn
            
            Private columnCRDiminution As System.Data.DataColumn
            
            ''' <summary>
            ''' The row-adding function passes qBankAccNo as a String, qIntSector as a Short and
            ''' qRank as a Double. A caller holding an Integer sector value relies on Option Strict
            ''' Off to narrow it implicitly when calling that function.
            ''' </summary>
            Private columnqBankAccNo As System.Data.DataColumn
            
            Private columnqIntSector As System.Data.DataColumn
            
            Private columnqRank As System.Data.DataColumn
            
            Private columnBoard As System.Data.DataColumn
            
            Private columnCloseCycle As System.Data.DataColumn
            
            Private columnLCD As System.Data.DataColumn
            
            Private columnNCD As System.Data.DataColumn
            
            ''' <summary>
            ''' BndCalc_c is taken as a Double. Its neighbours ExFaceValue, ExPreAcq, ExPreAcqSC and
            ''' PreAcqSC are taken as Decimal.
            ''' </summary>
            Private columnBndCalc_c As System.Data.DataColumn
            
            Private columnExFaceValue As System.Data.DataColumn
            
            Private columnExPreAcq As System.Data.DataColumn
            
            Private columnExPreAcqSC As System.Data.DataColumn
            
            Private columnPreAcqSC As System.Data.DataColumn
            
            Private columnTestValue As System.Data.DataColumn
            
            Private columnvaHedgeTagKey As System.Data.DataColumn
            
            ''' <summary>
            ''' iMultiEvtFlag arrives as an Integer and iDelta as a Short. The prefixes on these
            ''' names do not change how they are stored; only the argument types in the row-adding
            ''' function do.
            ''' </summary>
            Private columniMultiEvtFlag As System.Data.DataColumn
            
            Private columnfPriceMultiple As System.Data.DataColumn
            
            Private columnfRefPrice As System.Data.DataColumn
            
            Private columniDelta As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            Private columnExpr1 As System.Data.DataColumn
            
            Private columnCouponNo As System.Data.DataColumn
            
            Private columnCouponDate As System.Data.DataColumn
            
            Private columnCouponRate As System.Data.DataColumn
            
            ''' <summary>
            ''' FaceValue is the last field and the last values-array entry, at index 72. It is a
            ''' separate column from UnitFaceValue, which sits at index 10.
            ''' </summary>
            Private columnFaceValue As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As System.Data.DataColumn
                Get
                    ' Like the other column properties here, this returns the cached field with no
                    ' lookup. If InitVars has not bound a Board column, it returns Nothing rather
                    ' than throwing, and the failure surfaces later wherever the result is used.
                    Return Me.columnBoard
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As System.Data.DataColumn
                Get
                    ' LCDColumn and NCDColumn hand back the column objects themselves. Passing one
                    ' as a row indexer key, as in row(LCDColumn), skips the name search that
                    ' row("LCD") would perform.
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As System.Data.DataColumn
                Get
                    ' The returned DataColumn is a live reference, not a copy. Changing a setting
                    ' on it, such as ReadOnly, AllowDBNull or DefaultValue, changes it for every
                    ' row of this table.
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As System.Data.DataColumn
                Get
                    ' TestValueColumn refers to the same object stored in Columns. Removing that
                    ' column from the table does not clear the field, so the property keeps
                    ' returning the removed column until InitVars runs again.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As System.Data.DataColumn
                Get
                    ' iMultiEvtFlagColumn is resolved only by the name "iMultiEvtFlag" in
                    ' InitVars. Renaming the column elsewhere leaves this property returning
                    ' Nothing, with no error at bind time.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As System.Data.DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As System.Data.DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    ' KeyInDateColumn and KeyInByColumn follow the same rule as the other
                    ' properties: they are usable only once InitVars has found columns with those
                    ' exact names.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Expr1Column() As System.Data.DataColumn
                Get
                    ' Expr1Column returns whatever column InitVars found under the name "Expr1".
                    ' This property adds no meaning to that column.
                    Return Me.columnExpr1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CouponNoColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCouponNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CouponDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCouponDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CouponRateColumn() As System.Data.DataColumn
                Get
                    ' CouponRateColumn sits with CouponNoColumn and CouponDateColumn. The
                    ' row-adding function supplies these three as Double, Integer and Date
                    ' respectively.
                    Return Me.columnCouponRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' DataRowCollection keeps rows whose RowState is Deleted until AcceptChanges
                    ' runs, so this count includes them. Browsable(False) hides the property from
                    ' design-time property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectBndSPMatRow
                Get
                    ' The index is zero-based. An index outside 0 to Count minus 1 throws from
                    ' Rows. CType throws InvalidCastException if the stored row is not the typed
                    ' row class. A row marked Deleted is still returned, but reading its current
                    ' values throws.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectBndSPMatRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events share one delegate type. A single handler method taking the typed
            ''' row change arguments can therefore be attached to any of them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectBndSPMatRowChanging As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectBndSPMatRowChanged As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectBndSPMatRowDeleting As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectBndSPMatRowDeleted As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectBndSPMatRow(ByVal row As pLorvoVexPositionMstHstSelectBndSPMatRow)
                ' Rows.Add attaches an existing row built by this table's NewRow. It throws
                ' ArgumentException if the row already belongs to this or another table. Unique,
                ' null or other constraint violations are raised at this point, before the row
                ' counts toward Count.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Every value is passed positionally and all 73 are required. Because the dates and
            ''' numbers are value-typed parameters, this overload cannot express a DBNull for them.
            ''' Callers needing nulls must create the row separately and set it through the
            ''' single-row overload.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectBndSPMatRow( _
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
                        ByVal TIncome As Decimal,  _
                        ByVal TRealisedGain As Decimal,  _
                        ByVal TRealisedGainFX As Decimal,  _
                        ByVal TUnrealisedGainsStock As Decimal,  _
                        ByVal TUnrealisedGainsExchg As Decimal,  _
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
                        ByVal CouponNo As Integer,  _
                        ByVal CouponDate As Date,  _
                        ByVal CouponRate As Double,  _
                        ByVal FaceValue As Decimal) As pLorvoVexPositionMstHstSelectBndSPMatRow
                ' NewRow creates a detached row carrying the table's schema and column defaults.
                ' While it stays detached, setting values on it does not touch the table's rows or
                ' constraints.
                Dim rowpLorvoVexPositionMstHstSelectBndSPMatRow As pLorvoVexPositionMstHstSelectBndSPMatRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectBndSPMatRow)
                ' The array order is the contract with the table's column order: entry i goes to
                ' Columns(i). For example, qMasterID at index 2 fills the third column and
                ' FaceValue at index 72 fills the last. Swapping two arguments of the same type,
                ' such as CostSC and CostFC, raises no error and silently stores each value in the
                ' other's column.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Expr1, CouponNo, CouponDate, CouponRate, FaceValue}
                ' Assigning ItemArray converts each entry to its column's DataType. It throws
                ' ArgumentException if a value cannot be converted or if the array holds more
                ' entries than the table has columns. If the table had more than 73 columns, the
                ' extra ones would keep their default values.
                rowpLorvoVexPositionMstHstSelectBndSPMatRow.ItemArray = columnValuesArray
                ' Rows are added only after all values are set, so constraints are checked once,
                ' against the complete row. If Add throws, the exception propagates, nothing is
                ' returned and the table is unchanged.
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectBndSPMatRow)
                ' The returned row is the same instance now attached to the table with RowState
                ' Added. Edits made through it change the stored row directly.
                Return rowpLorvoVexPositionMstHstSelectBndSPMatRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' DataTable.Clone copies only the structure (columns, constraints and settings),
                ' not the rows. It builds the new table through CreateInstance, which is what lets
                ' this cast to the typed class succeed.
                Dim cln As pLorvoVexPositionMstHstSelectBndSPMatDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectBndSPMatDataTable)
                ' The clone owns a separate set of DataColumn objects. InitVars points the clone's
                ' fields at those objects by name, so its column properties describe the clone and
                ' not this table.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Returning the typed class here is required. If this returned a plain DataTable,
                ' the cast in Clone would throw InvalidCastException, and tables copied through
                ' the base class would lose their typed members.
                Return New pLorvoVexPositionMstHstSelectBndSPMatDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns is indexed by name, and DataColumnCollection returns Nothing instead of
                ' throwing when no column matches, so a missing column leaves its field Nothing.
                ' Lookup is by name, so the order of these assignments does not matter; the
                ' table's column order matters only for ItemArray in the row-adding function.
                ' Friend access means code in this assembly can call it again whenever the table's
                ' columns are replaced.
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
                ' Each assignment overwrites the previous reference. Calling InitVars again after
                ' columns are added, removed or renamed therefore rebinds every field to the
                ' current collection rather than keeping stale objects.
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                Me.columnTIncome = MyBase.Columns("TIncome")
                Me.columnTRealisedGain = MyBase.Columns("TRealisedGain")
                Me.columnTRealisedGainFX = MyBase.Columns("TRealisedGainFX")
                Me.columnTUnrealisedGainsStock = MyBase.Columns("TUnrealisedGainsStock")
                Me.columnTUnrealisedGainsExchg = MyBase.Columns("TUnrealisedGainsExchg")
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
                ' Board, CloseCycle, LCD and NCD are looked up exactly like the earlier fields.
                ' Their position in the table's column list, indexes 51 to 54 in the values array,
                ' matters only when rows are filled by position.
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
                Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
                Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columniDelta = MyBase.Columns("iDelta")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnExpr1 = MyBase.Columns("Expr1")
                Me.columnCouponNo = MyBase.Columns("CouponNo")
                Me.columnCouponDate = MyBase.Columns("CouponDate")
                Me.columnCouponRate = MyBase.Columns("CouponRate")
                ' FaceValue is the final lookup. After this line every column property reflects
                ' the current Columns collection, with Nothing for any name the table does not
                ' contain.
                Me.columnFaceValue = MyBase.Columns("FaceValue")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
